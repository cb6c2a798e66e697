/*
 * Supplies the images, glyphs, paddings and text colors that the grouped navigation bar paint
 * manager draws with for this theme. Each non-empty glyph is built on its first read and stored in
 * a private field, so later reads return the same instance. States with no background return
 * Glyph.Empty instead. Several states share one resource image or one padding field, so changing a
 * shared field moves every state that uses it together. Fixed sizes such as the splitter height
 * and the zero upper border line are returned as constants.
 */
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Properties;

namespace Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey
{
	/// <summary>
	/// Holds no drawing logic of its own: every member returns a fixed value or a cached glyph, so
	/// restyling the theme means editing the resources, paddings and colors named here.
	/// </summary>
	public class GroupedNavigationBarPaintManager : GroupedNavigationBarPaintManagerOffice2007ThemeBase
	{
		#region GroupedNavigationBarPaintManagerOffice2007ThemeBase

		/// <summary>
		/// The minimize button has separate left and right images, unlike the close button, which
		/// has one.
		/// </summary>
		protected override Image MinimizeButtonLeftImage
		{
			get
			{
				return Resources.NavBarMinimizeButtonLeft;
			}
		}

		protected override Image MinimizeButtonRightImage
		{
			get
			{
				return Resources.NavBarMinimizeButtonRight;
			}
		}

		/// <summary>
		/// Padding(4) sets all four sides to 4, adding 8 pixels across both the width and the
		/// height of the button.
		/// </summary>
		protected override Padding MinimizeButtonPadding
		{
			get
			{
				return new Padding(4);
			}
		}

		protected override Image CloseButtonImage
		{
			get
			{
				return Resources.NavBarCloseButton;
			}
		}

		protected override Padding CloseButtonPadding
		{
			get
			{
				return new Padding(4);
			}
		}

		/// <summary>
		/// Glyph.Empty is read each time rather than cached, so the icon bar gets no background of
		/// its own.
		/// </summary>
		protected override Glyph OutlookIconBarBackgroundGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		/// <summary>
		/// Small header images get Padding(6, 7, 6, 7), which is left, top, right, bottom: 12
		/// pixels of extra width and 14 of extra height. Large images get 2 on every side, only 4
		/// extra each way, so the bigger image fills more of the button.
		/// </summary>
		public override Padding GetOutlookIconBarHeaderButtonPadding(NavigationBarOutlookIconBar control)
		{
			if (control.UseLargeGroupHeaderImage == false)
			{
				return new Padding(6, 7, 6, 7);
			}
			else
			{
				return new Padding(2);
			}
		}

		/// <summary>
		/// The control argument is not read; every drop-down gets 6 on each side.
		/// </summary>
		public override Padding GetOutlookIconBarDropDownPadding(NavigationBarOutlookIconBarDropDown control)
		{
			return new Padding(6, 6, 6, 6);
		}

		/// <summary>
		/// Reads a readonly field, so the value is fixed per instance; the minimized padding below
		/// is one pixel smaller on each side.
		/// </summary>
		protected override Padding GroupHeaderPadding
		{
			get
			{
				return _groupHeaderPadding;
			}
		}

		protected override Padding GroupHeaderMinimizedPadding
		{
			get
			{
				return _groupHeaderMinimizedPadding;
			}
		}

		/// <summary>
		/// Built on first read and cached; the null check is the only guard, so the field stays
		/// null until some caller reads the property.
		/// </summary>
		protected override Glyph GroupHeaderBackgroundNormalGlyph
		{
			get
			{
				if (_GroupHeaderBackgroundNormalGlyph == null)
				{
					_GroupHeaderBackgroundNormalGlyph = new TextureGlyph(
						Resources.NavigationBarGroupHeaderBackgroundNormal,
						GroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _GroupHeaderBackgroundNormalGlyph;
			}
		}

		/// <summary>
		/// Uses the same padding field as the normal state, so switching between normal, hovered
		/// and pressed keeps the header's inner layout in place.
		/// </summary>
		protected override Glyph GroupHeaderBackgroundHoveredGlyph
		{
			get
			{
				if (_GroupHeaderBackgroundHoveredGlyph == null)
				{
					_GroupHeaderBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarGroupHeaderBackgroundHovered,
						GroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _GroupHeaderBackgroundHoveredGlyph;
			}
		}

		protected override Glyph GroupHeaderBackgroundPressedGlyph
		{
			get
			{
				if (_GroupHeaderBackgroundPressedGlyph == null)
				{
					_GroupHeaderBackgroundPressedGlyph = new TextureGlyph(
						Resources.NavigationBarGroupHeaderBackgroundPressed,
						GroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _GroupHeaderBackgroundPressedGlyph;
			}
		}

		/// <summary>
		/// Built from the same resource as the hovered glyph, but cached in its own field, so the
		/// two are separate instances.
		/// </summary>
		protected override Glyph GroupHeaderBackgroundPressedHoveredGlyph
		{
			get
			{
				if (_GroupHeaderBackgroundPressedHoveredGlyph == null)
				{
					_GroupHeaderBackgroundPressedHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarGroupHeaderBackgroundHovered,
						GroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _GroupHeaderBackgroundPressedHoveredGlyph;
			}
		}

		/// <summary>
		/// Outlook-style headers have no background when idle; only the hovered and pressed states
		/// below create a texture.
		/// </summary>
		protected override Glyph OutlookGroupHeaderBackgroundNormalGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		/// <summary>
		/// Reuses the item background image that the items container also uses, but with this
		/// file's own padding field rather than the container's.
		/// </summary>
		protected override Glyph OutlookGroupHeaderBackgroundHoveredGlyph
		{
			get
			{
				if (_OutlookGroupHeaderBackgroundHoveredGlyph == null)
				{
					_OutlookGroupHeaderBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarItemBackgroundHovered,
						OutlookGroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _OutlookGroupHeaderBackgroundHoveredGlyph;
			}
		}

		protected override Glyph OutlookGroupHeaderBackgroundPressedGlyph
		{
			get
			{
				if (_OutlookGroupHeaderBackgroundPressedGlyph == null)
				{
					_OutlookGroupHeaderBackgroundPressedGlyph = new TextureGlyph(
						Resources.NavigationBarItemBackgroundPressed,
						OutlookGroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _OutlookGroupHeaderBackgroundPressedGlyph;
			}
		}

		protected override Glyph OutlookGroupHeaderBackgroundPressedHoveredGlyph
		{
			get
			{
				if (_OutlookGroupHeaderBackgroundPressedHoveredGlyph == null)
				{
					_OutlookGroupHeaderBackgroundPressedHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarItemBackgroundPressedHovered,
						OutlookGroupHeaderBackgroundNormalGlyphPadding
					);
				}

				return _OutlookGroupHeaderBackgroundPressedHoveredGlyph;
			}
		}

		/// <summary>
		/// Both expand button glyphs use Padding.Empty with DockStyle.Fill, unlike the background
		/// glyphs, which pass a padding and no dock style.
		/// </summary>
		protected override Glyph GroupHeaderExpandButtonCollapsedGlyph
		{
			get
			{
				if (_GroupHeaderExpandButtonCollapsedGlyph == null)
				{
					_GroupHeaderExpandButtonCollapsedGlyph = new TextureGlyph(
						Resources.NavigationBarGroupHeaderExpandButtonCollapsed,
						Padding.Empty,
						DockStyle.Fill
					);
				}

				return _GroupHeaderExpandButtonCollapsedGlyph;
			}
		}

		protected override Glyph GroupHeaderExpandButtonExpandedGlyph
		{
			get
			{
				if (_GroupHeaderExpandButtonExpandedGlyph == null)
				{
					_GroupHeaderExpandButtonExpandedGlyph = new TextureGlyph(
						Resources.NavigationBarGroupHeaderExpandButtonExpanded,
						Padding.Empty,
						DockStyle.Fill
					);
				}

				return _GroupHeaderExpandButtonExpandedGlyph;
			}
		}

		/// <summary>
		/// A constant 9 whatever control is passed; the control argument is not read.
		/// </summary>
		public override int MeasureOutlookHeadersSplitterHeight(GroupedNavigationBar control)
		{
			return 9;
		}

		/// <summary>
		/// Padding(1, 3, 1, 3) gives 3 on the top and bottom and 1 on the sides, 6 pixels
		/// vertically within the 9-pixel splitter height above.
		/// </summary>
		protected override Glyph OutlookHeadersSplitterBackgroundGlyph
		{
			get
			{
				if (_OutlookHeadersSplitterBackgroundGlyph == null)
				{
					_OutlookHeadersSplitterBackgroundGlyph = new TextureGlyph(
						Resources.NavigationBarOutlookHeadersSplitterBackground,
						new Padding(1, 3, 1, 3)
					);
				}

				return _OutlookHeadersSplitterBackgroundGlyph;
			}
		}

		/// <summary>
		/// The splitter is drawn with only its background texture; the gripper returns Glyph.Empty.
		/// </summary>
		protected override Glyph OutlookHeadersSplitterGripperGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		/// <summary>
		/// Only the bottom side gets a padding of 1; the other three are 0.
		/// </summary>
		protected override Glyph CaptionBackgroundGlyph
		{
			get
			{
				if (_CaptionBackgroundGlyph == null)
				{
					_CaptionBackgroundGlyph = new TextureGlyph(
						Resources.NavigationBarCaptionBackground,
						new Padding(0, 0, 0, 1)
					);
				}

				return _CaptionBackgroundGlyph;
			}
		}

		protected override Glyph OutlookIconBarHeaderButtonBackgroundNormalGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		/// <summary>
		/// The hovered button image is shared with the drop-down, minimize, close and minimized
		/// content drop-down glyphs; each caches its own TextureGlyph.
		/// </summary>
		protected override Glyph OutlookIconBarHeaderButtonBackgroundHoveredGlyph
		{
			get
			{
				if (_OutlookIconBarHeaderButtonBackgroundHoveredGlyph == null)
				{
					_OutlookIconBarHeaderButtonBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundHovered,
						_outlookIconBarHeaderButtonBackgroundNormalGlyphPadding
					);
				}

				return _OutlookIconBarHeaderButtonBackgroundHoveredGlyph;
			}
		}

		protected override Glyph OutlookIconBarHeaderButtonBackgroundPressedGlyph
		{
			get
			{
				if (_OutlookIconBarHeaderButtonBackgroundPressedGlyph == null)
				{
					_OutlookIconBarHeaderButtonBackgroundPressedGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundPressed,
						_outlookIconBarHeaderButtonBackgroundNormalGlyphPadding
					);
				}

				return _OutlookIconBarHeaderButtonBackgroundPressedGlyph;
			}
		}

		/// <summary>
		/// Pressed-hovered is built from the pressed image, so holding the mouse over a pressed
		/// button shows the same texture as pressed alone.
		/// </summary>
		protected override Glyph OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph
		{
			get
			{
				if (_OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph == null)
				{
					_OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundPressed,
						_outlookIconBarHeaderButtonBackgroundNormalGlyphPadding
					);
				}

				return _OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph;
			}
		}

		/// <summary>
		/// Padding(1) puts 1 on every side of the whole bar's background texture.
		/// </summary>
		protected override Glyph NavigationBarBackgroundGlyph
		{
			get
			{
				if (_NavigationBarBackgroundGlyph == null)
				{
					_NavigationBarBackgroundGlyph = new TextureGlyph(
						Resources.NavigationBarBackground,
						new Padding(1)
					);
				}

				return _NavigationBarBackgroundGlyph;
			}
		}

		protected override Glyph OutlookIconBarDropDownBackgroundNormalGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		protected override Glyph OutlookIconBarDropDownBackgroundHoveredGlyph
		{
			get
			{
				if (_OutlookIconBarDropDownBackgroundHoveredGlyph == null)
				{
					_OutlookIconBarDropDownBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundHovered,
						_outlookIconBarDropDownBackgroundNormalGlyphPadding
					);
				}

				return _OutlookIconBarDropDownBackgroundHoveredGlyph;
			}
		}

		protected override Glyph OutlookIconBarDropDownBackgroundPressedGlyph
		{
			get
			{
				if (_OutlookIconBarDropDownBackgroundPressedGlyph == null)
				{
					_OutlookIconBarDropDownBackgroundPressedGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundPressed,
						_outlookIconBarDropDownBackgroundNormalGlyphPadding
					);
				}

				return _OutlookIconBarDropDownBackgroundPressedGlyph;
			}
		}

		/// <summary>
		/// The drop-down foreground stretches over its area with DockStyle.Fill and no padding.
		/// </summary>
		protected override Glyph NavigationBarOutlookIconBarDropDownForegroundGlyph
		{
			get
			{
				if (_NavigationBarOutlookIconBarDropDownForegroundGlyph == null)
				{
					_NavigationBarOutlookIconBarDropDownForegroundGlyph = new TextureGlyph(
						Resources.NavigationBarOutlookIconBarDropDownForeground,
						Padding.Empty,
						DockStyle.Fill
					);
				}

				return _NavigationBarOutlookIconBarDropDownForegroundGlyph;
			}
		}

		/// <summary>
		/// A transparent Glyph built once and cached; it is not Glyph.Empty, so it is a distinct
		/// object.
		/// </summary>
		protected override Glyph MinimizeButtonBackgroundNormalGlyph
		{
			get
			{
				if (_MinimizeButtonBackgroundNormalGlyph == null)
				{
					_MinimizeButtonBackgroundNormalGlyph = new Glyph(Color.Transparent, "");
				}

				return _MinimizeButtonBackgroundNormalGlyph;
			}
		}

		protected override Glyph MinimizeButtonBackgroundHoveredGlyph
		{
			get
			{
				if (_MinimizeButtonBackgroundHoveredGlyph == null)
				{
					// Passes Padding.Empty, unlike the icon bar and drop-down hovered glyphs,
					// which take a padding field.
					_MinimizeButtonBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundHovered,
						Padding.Empty
					);
				}

				return _MinimizeButtonBackgroundHoveredGlyph;
			}
		}

		/// <summary>
		/// The close button repeats the minimize button's pattern: transparent when idle, the
		/// shared hovered texture on hover.
		/// </summary>
		protected override Glyph CloseButtonBackgroundNormalGlyph
		{
			get
			{
				if (_CloseButtonBackgroundNormalGlyph == null)
				{
					_CloseButtonBackgroundNormalGlyph = new Glyph(Color.Transparent, "");
				}

				return _CloseButtonBackgroundNormalGlyph;
			}
		}

		protected override Glyph CloseButtonBackgroundHoveredGlyph
		{
			get
			{
				if (_CloseButtonBackgroundHoveredGlyph == null)
				{
					_CloseButtonBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundHovered,
						Padding.Empty
					);
				}

				return _CloseButtonBackgroundHoveredGlyph;
			}
		}

		protected override Glyph MinimizedContentDropDownBackgroundNormalGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		/// <summary>
		/// Padding(3, 4, 5, 4) is uneven: 3 on the left and 5 on the right.
		/// </summary>
		protected override Glyph MinimizedContentDropDownBackgroundHoveredGlyph
		{
			get
			{
				if (_MinimizedContentDropDownBackgroundHoveredGlyph == null)
				{
					_MinimizedContentDropDownBackgroundHoveredGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundHovered,
						_minimizedContentDropDownBackgroundNormalGlyphPadding
					);
				}

				return _MinimizedContentDropDownBackgroundHoveredGlyph;
			}
		}

		protected override Glyph MinimizedContentDropDownBackgroundPressedGlyph
		{
			get
			{
				if (_MinimizedContentDropDownBackgroundPressedGlyph == null)
				{
					_MinimizedContentDropDownBackgroundPressedGlyph = new TextureGlyph(
						Resources.NavigationBarButtonBackgroundPressed,
						_minimizedContentDropDownBackgroundNormalGlyphPadding
					);
				}

				return _MinimizedContentDropDownBackgroundPressedGlyph;
			}
		}

		/// <summary>
		/// Padding(4, 5, 4, 5) puts 4 on the sides and 5 on the top and bottom, 8 and 10 pixels in
		/// all.
		/// </summary>
		protected override Glyph MinimizedContentPopupChildControlBackgroundGlyph
		{
			get
			{
				if (_MinimizedContentPopupChildControlBackgroundGlyph == null)
				{
					_MinimizedContentPopupChildControlBackgroundGlyph =
						new TextureGlyph(
							Resources.NavigationBarMinimizedContentPopupChildControlBackground,
							new Padding(4, 5, 4, 5)
						);
				}

				return _MinimizedContentPopupChildControlBackgroundGlyph;
			}
		}

		protected override Glyph MinimizedContentPopupHResizerBackgroundGlyph
		{
			get
			{
				if (_MinimizedContentPopupHResizerBackgroundGlyph == null)
				{
					// A transparent glyph, cached like the button normal glyphs.
					_MinimizedContentPopupHResizerBackgroundGlyph = new Glyph(Color.Transparent, "");
				}

				return _MinimizedContentPopupHResizerBackgroundGlyph;
			}
		}

		#endregion

		#region NavigationBarPaintManager

		#region Natural Group Items Height

		/// <summary>
		/// Returns 0 together with an empty upper border line glyph below, so the header's upper
		/// border line gets no height.
		/// </summary>
		public override int MeasureGroupHeaderUpperBorderLineHeight(GroupedNavigationBar control)
		{
			return 0;
		}

		#endregion

		#region Visual Members

		#region Glyphs

		protected override Glyph GroupHeaderUpperBorderLineGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		#endregion

		#region Colors

		/// <summary>
		/// Caption, group header and minimized drop-down text all use the same grey, RGB 59, 59,
		/// 59; changing one leaves the others unchanged.
		/// </summary>
		protected override Color CaptionTextColor
		{
			get
			{
				return Color.FromArgb(59, 59, 59);
			}
		}

		protected override Color GroupHeaderTextColor
		{
			get
			{
				return Color.FromArgb(59, 59, 59);
			}
		}

		protected override Color CaptionMinimizedContentDropDownTextColor
		{
			get
			{
				return Color.FromArgb(59, 59, 59);
			}
		}

		#endregion

		/// <summary>
		/// The normal padding is 5, 9, 5, 6 and the minimized padding is 4, 8, 4, 5, one pixel less
		/// on each side.
		/// </summary>
		private readonly Padding _groupHeaderPadding = new Padding(5, 9, 5, 6);
		private readonly Padding _groupHeaderMinimizedPadding = new Padding(4, 8, 4, 5);
		/// <summary>
		/// Shared by all four group header background glyphs, normal through pressed-hovered.
		/// </summary>
		private readonly Padding GroupHeaderBackgroundNormalGlyphPadding =
			new Padding(4, 5, 4, 4);

		private readonly Padding OutlookGroupHeaderBackgroundNormalGlyphPadding =
			new Padding(4, 3, 4, 5);

		/// <summary>
		/// Holds the same values as the drop-down padding field below, but the two are separate
		/// fields, so each can be changed on its own.
		/// </summary>
		private readonly Padding _outlookIconBarHeaderButtonBackgroundNormalGlyphPadding =
			new Padding(4, 3, 4, 5);

		private readonly Padding _outlookIconBarDropDownBackgroundNormalGlyphPadding =
			new Padding(4, 3, 4, 5);

		/// <summary>
		/// Used by both the hovered and the pressed minimized content drop-down glyphs.
		/// </summary>
		private readonly Padding _minimizedContentDropDownBackgroundNormalGlyphPadding =
			new Padding(3, 4, 5, 4);

		/// <summary>
		/// Cache fields: each stays null until its property is first read, and is then reused for
		/// the life of the instance.
		/// </summary>
		private Glyph _GroupHeaderBackgroundNormalGlyph;
		private Glyph _GroupHeaderBackgroundHoveredGlyph;
		private Glyph _GroupHeaderBackgroundPressedGlyph;
		private Glyph _GroupHeaderBackgroundPressedHoveredGlyph;

		private Glyph _OutlookGroupHeaderBackgroundHoveredGlyph;
		private Glyph _OutlookGroupHeaderBackgroundPressedGlyph;
		private Glyph _OutlookGroupHeaderBackgroundPressedHoveredGlyph;

		private Glyph _GroupHeaderExpandButtonCollapsedGlyph;
		private Glyph _GroupHeaderExpandButtonExpandedGlyph;
		private Glyph _OutlookHeadersSplitterBackgroundGlyph;
		private Glyph _CaptionBackgroundGlyph;

		private Glyph _OutlookIconBarHeaderButtonBackgroundHoveredGlyph;
		private Glyph _OutlookIconBarHeaderButtonBackgroundPressedGlyph;
		private Glyph _OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph;

		private Glyph _NavigationBarBackgroundGlyph;
		private Glyph _OutlookIconBarDropDownBackgroundHoveredGlyph;
		private Glyph _OutlookIconBarDropDownBackgroundPressedGlyph;
		private Glyph _NavigationBarOutlookIconBarDropDownForegroundGlyph;

		private Glyph _MinimizeButtonBackgroundNormalGlyph;
		private Glyph _MinimizeButtonBackgroundHoveredGlyph;

		private Glyph _CloseButtonBackgroundNormalGlyph;
		private Glyph _CloseButtonBackgroundHoveredGlyph;

		private Glyph _MinimizedContentDropDownBackgroundHoveredGlyph;
		private Glyph _MinimizedContentDropDownBackgroundPressedGlyph;

		private Glyph _MinimizedContentPopupChildControlBackgroundGlyph;

		private Glyph _MinimizedContentPopupHResizerBackgroundGlyph;

		#endregion

		#endregion
	}
}
