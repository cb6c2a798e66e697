// Stand-in for the Elegant.Ui library (not in the repository): the paint managers of the grouped
// navigation bar and of its items containers, their factory interface, and the plain ones that
// themes without a factory of their own paint with.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public interface INavigationBarPaintManagerFactory : IDisposable
	{
		IGroupedNavigationBarPaintManager GroupedNavigationBarPaintManager { get; }
		INavigationBarGroupItemsContainerPaintManager NavigationBarGroupItemsContainerPaintManager { get; }
	}

	/// <summary>Measures and paints the parts of a grouped navigation bar.</summary>
	public interface IGroupedNavigationBarPaintManager : IDisposable
	{
		int MeasureCaptionHeight(GroupedNavigationBar control);
		int MeasureGroupHeaderHeight(GroupedNavigationBar control);
		int MeasureOutlookHeadersSplitterHeight(GroupedNavigationBar control);
		Padding GetOutlookIconBarHeaderButtonPadding(NavigationBarOutlookIconBar control);
		Padding GetOutlookIconBarDropDownPadding(NavigationBarOutlookIconBarDropDown control);
		void PaintBackground(GroupedNavigationBar control, Graphics g, Rectangle bounds);
		void PaintCaption(GroupedNavigationBar control, Graphics g, Rectangle bounds, Rectangle minimizeButton, Rectangle closeButton, NavigationBarHitTestResultType hovered);
		void PaintMinimized(GroupedNavigationBar control, Graphics g, Rectangle bounds, string text, bool hovered);
		void PaintGroupHeader(GroupedNavigationBar control, Graphics g, NavigationBarGroup group, Rectangle bounds, bool hovered, bool outlook);
		void PaintOutlookHeadersSplitter(GroupedNavigationBar control, Graphics g, Rectangle bounds);
		void PaintOutlookIconBar(NavigationBarOutlookIconBar control, Graphics g);
		void PaintOutlookIconBarDropDown(NavigationBarOutlookIconBarDropDown control, Graphics g);
	}

	public interface INavigationBarGroupItemsContainerPaintManager : IDisposable
	{
		void PaintBackground(NavigationBarGroupItemsContainer control, Graphics g);
		void PaintItem(NavigationBarItem item, Graphics g);
	}

	/// <summary>
	/// Paints a grouped navigation bar with the glyphs, colours, images and paddings that a theme
	/// gives; a null glyph paints nothing.
	/// </summary>
	public abstract partial class GroupedNavigationBarPaintManagerOffice2007ThemeBase : IGroupedNavigationBarPaintManager
	{
		protected virtual Color CaptionTextColor { get { return Color.Empty; } }
		protected virtual Color GroupHeaderTextColor { get { return Color.Empty; } }
		protected virtual Color CaptionMinimizedContentDropDownTextColor { get { return Color.Empty; } }
		protected virtual Padding GroupHeaderPadding { get { return new Padding(5, 4, 5, 4); } }
		protected virtual Padding GroupHeaderMinimizedPadding { get { return GroupHeaderPadding; } }
		protected virtual Image MinimizeButtonLeftImage { get { return null; } }
		protected virtual Image MinimizeButtonRightImage { get { return null; } }
		protected virtual Padding MinimizeButtonPadding { get { return new Padding(4); } }
		protected virtual Image CloseButtonImage { get { return null; } }
		protected virtual Padding CloseButtonPadding { get { return new Padding(4); } }
		protected virtual Glyph NavigationBarBackgroundGlyph { get { return null; } }
		protected virtual Glyph CaptionBackgroundGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderBackgroundPressedGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderBackgroundPressedHoveredGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderUpperBorderLineGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderExpandButtonCollapsedGlyph { get { return null; } }
		protected virtual Glyph GroupHeaderExpandButtonExpandedGlyph { get { return null; } }
		protected virtual Glyph OutlookGroupHeaderBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph OutlookGroupHeaderBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph OutlookGroupHeaderBackgroundPressedGlyph { get { return null; } }
		protected virtual Glyph OutlookGroupHeaderBackgroundPressedHoveredGlyph { get { return null; } }
		protected virtual Glyph OutlookHeadersSplitterBackgroundGlyph { get { return null; } }
		protected virtual Glyph OutlookHeadersSplitterGripperGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarBackgroundGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarHeaderButtonBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarHeaderButtonBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarHeaderButtonBackgroundPressedGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarDropDownBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarDropDownBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph OutlookIconBarDropDownBackgroundPressedGlyph { get { return null; } }
		protected virtual Glyph NavigationBarOutlookIconBarDropDownForegroundGlyph { get { return null; } }
		protected virtual Glyph MinimizeButtonBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph MinimizeButtonBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph CloseButtonBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph CloseButtonBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph MinimizedContentDropDownBackgroundNormalGlyph { get { return null; } }
		protected virtual Glyph MinimizedContentDropDownBackgroundHoveredGlyph { get { return null; } }
		protected virtual Glyph MinimizedContentDropDownBackgroundPressedGlyph { get { return null; } }
		protected virtual Glyph MinimizedContentPopupChildControlBackgroundGlyph { get { return null; } }
		protected virtual Glyph MinimizedContentPopupHResizerBackgroundGlyph { get { return null; } }

		protected static void Render(Glyph glyph, System.Windows.Forms.Control control, Graphics g, Rectangle bounds)
		{
			if (glyph != null && bounds.Width > 0 && bounds.Height > 0)
				glyph.Render(control, g, bounds);
		}

		private static Color Or(Color color, Color plain)
		{
			return color.IsEmpty ? plain : color;
		}

		public virtual int MeasureCaptionHeight(GroupedNavigationBar control)
		{
			return control.Font.Height + 10;
		}

		public virtual int MeasureGroupHeaderHeight(GroupedNavigationBar control)
		{
			return GroupHeaderPadding.Vertical + Math.Max(control.HeaderFont.Height, 16) + MeasureGroupHeaderUpperBorderLineHeight(control);
		}

		public virtual int MeasureGroupHeaderUpperBorderLineHeight(GroupedNavigationBar control)
		{
			return 1;
		}

		public virtual int MeasureOutlookHeadersSplitterHeight(GroupedNavigationBar control)
		{
			return 7;
		}

		public virtual Padding GetOutlookIconBarHeaderButtonPadding(NavigationBarOutlookIconBar control)
		{
			return new Padding(4);
		}

		public virtual Padding GetOutlookIconBarDropDownPadding(NavigationBarOutlookIconBarDropDown control)
		{
			return new Padding(4);
		}

		public virtual void PaintBackground(GroupedNavigationBar control, Graphics g, Rectangle bounds)
		{
			Render(NavigationBarBackgroundGlyph, control, g, bounds);
		}

		public virtual void PaintCaption(GroupedNavigationBar control, Graphics g, Rectangle bounds, Rectangle minimizeButton, Rectangle closeButton, NavigationBarHitTestResultType hovered)
		{
			Render(CaptionBackgroundGlyph, control, g, bounds);
			Color color = Or(CaptionTextColor, SkinManager.Palette.Foreground);
			Rectangle text = Rectangle.FromLTRB(bounds.Left + 6, bounds.Top, (minimizeButton.IsEmpty ? closeButton.IsEmpty ? bounds.Right : closeButton.Left : minimizeButton.Left) - 2, bounds.Bottom);
			if (!control.Minimized)
				TextRenderer.DrawText(g, control.Text, control.HeaderFont, text, color, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
			if (!minimizeButton.IsEmpty)
			{
				Render(hovered == NavigationBarHitTestResultType.MinimizeButton ? MinimizeButtonBackgroundHoveredGlyph : MinimizeButtonBackgroundNormalGlyph, control, g, minimizeButton);
				bool pointsRight = control.Minimized ^ control.Dock == DockStyle.Right;
				PaintButtonImage(g, pointsRight ? MinimizeButtonRightImage : MinimizeButtonLeftImage, minimizeButton, MinimizeButtonPadding, control.MinimizeButtonDirection == NavigationBarCaptionMinimizeButtonDirection.PointingDown && !control.Minimized ? "v" : pointsRight ? "»" : "«", control, color);
			}
			if (!closeButton.IsEmpty)
			{
				Render(hovered == NavigationBarHitTestResultType.CloseButton ? CloseButtonBackgroundHoveredGlyph : CloseButtonBackgroundNormalGlyph, control, g, closeButton);
				PaintButtonImage(g, CloseButtonImage, closeButton, CloseButtonPadding, "x", control, color);
			}
		}

		/// <summary>Paints the button's image inside its padding, or a plain sign when the theme gives none.</summary>
		private static void PaintButtonImage(Graphics g, Image image, Rectangle bounds, Padding padding, string sign, GroupedNavigationBar control, Color color)
		{
			if (image != null)
				g.DrawImage(image, Rectangle.FromLTRB(bounds.Left + padding.Left, bounds.Top + padding.Top, bounds.Right - padding.Right, bounds.Bottom - padding.Bottom));
			else
				TextRenderer.DrawText(g, sign, control.Font, bounds, color, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
		}

		public virtual void PaintMinimized(GroupedNavigationBar control, Graphics g, Rectangle bounds, string text, bool hovered)
		{
			Render(hovered ? MinimizedContentDropDownBackgroundHoveredGlyph : MinimizedContentDropDownBackgroundNormalGlyph, control, g, bounds);
			// The title runs down the strip.
			System.Drawing.Drawing2D.GraphicsState state = g.Save();
			g.TranslateTransform(bounds.Right - 4, bounds.Top + 4);
			g.RotateTransform(90);
			TextRenderer.DrawText(g, text, control.HeaderFont, new Rectangle(0, 0, bounds.Height - 8, bounds.Width - 8), Or(CaptionMinimizedContentDropDownTextColor, SkinManager.Palette.Foreground), TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
			g.Restore(state);
		}

		public virtual void PaintGroupHeader(GroupedNavigationBar control, Graphics g, NavigationBarGroup group, Rectangle bounds, bool hovered, bool outlook)
		{
			bool pressed = group.Expanded;
			Glyph glyph = outlook
				? (pressed ? (hovered ? OutlookGroupHeaderBackgroundPressedHoveredGlyph : OutlookGroupHeaderBackgroundPressedGlyph) : hovered ? OutlookGroupHeaderBackgroundHoveredGlyph : OutlookGroupHeaderBackgroundNormalGlyph)
				: (pressed ? (hovered ? GroupHeaderBackgroundPressedHoveredGlyph : GroupHeaderBackgroundPressedGlyph) : hovered ? GroupHeaderBackgroundHoveredGlyph : GroupHeaderBackgroundNormalGlyph);
			int line = outlook ? 0 : MeasureGroupHeaderUpperBorderLineHeight(control);
			Render(GroupHeaderUpperBorderLineGlyph, control, g, new Rectangle(bounds.Left, bounds.Top, bounds.Width, line));
			Rectangle r = Rectangle.FromLTRB(bounds.Left, bounds.Top + line, bounds.Right, bounds.Bottom);
			Render(glyph, control, g, r);
			Padding padding = control.Minimized ? GroupHeaderMinimizedPadding : GroupHeaderPadding;
			Rectangle content = Rectangle.FromLTRB(r.Left + padding.Left, r.Top + padding.Top, r.Right - padding.Right, r.Bottom - padding.Bottom);
			if (!outlook)
			{
				int size = Math.Min(16, content.Height);
				Rectangle button = new Rectangle(content.Right - size, content.Top + (content.Height - size) / 2, size, size);
				Render(pressed ? GroupHeaderExpandButtonExpandedGlyph : GroupHeaderExpandButtonCollapsedGlyph, control, g, button);
				content.Width -= size + 4;
			}
			Image image = outlook && control.GroupHeaderImageMode != GroupedNavigationBarGroupHeaderImageMode.Small ? group.LargeImage ?? group.SmallImage : group.SmallImage;
			if (image != null)
			{
				int size = Math.Min(outlook ? 24 : 16, content.Height);
				g.DrawImage(image, new Rectangle(content.Left, content.Top + (content.Height - size) / 2, size, size));
				content = Rectangle.FromLTRB(content.Left + size + 4, content.Top, content.Right, content.Bottom);
			}
			TextRenderer.DrawText(g, group.Title, control.HeaderFont, content, Or(GroupHeaderTextColor, SkinManager.Palette.Foreground), TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
		}

		public virtual void PaintOutlookHeadersSplitter(GroupedNavigationBar control, Graphics g, Rectangle bounds)
		{
			Render(OutlookHeadersSplitterBackgroundGlyph, control, g, bounds);
			Render(OutlookHeadersSplitterGripperGlyph, control, g, new Rectangle(bounds.Left + bounds.Width / 2 - 10, bounds.Top, 20, bounds.Height));
		}

		public virtual void PaintOutlookIconBar(NavigationBarOutlookIconBar control, Graphics g)
		{
			Render(OutlookIconBarBackgroundGlyph, control, g, control.ClientRectangle);
			foreach (NavigationBarOutlookIconBar.IconButton button in control.Buttons)
			{
				bool pressed = button.Group.Expanded, hovered = button == control.HoveredButton;
				Render(pressed ? (hovered ? OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph : OutlookIconBarHeaderButtonBackgroundPressedGlyph) : hovered ? OutlookIconBarHeaderButtonBackgroundHoveredGlyph : OutlookIconBarHeaderButtonBackgroundNormalGlyph, control, g, button.Bounds);
				Padding padding = GetOutlookIconBarHeaderButtonPadding(control);
				Image image = control.UseLargeGroupHeaderImage ? button.Group.LargeImage ?? button.Group.SmallImage : button.Group.SmallImage;
				if (image != null)
					g.DrawImage(image, Rectangle.FromLTRB(button.Bounds.Left + padding.Left, button.Bounds.Top + padding.Top, button.Bounds.Right - padding.Right, button.Bounds.Bottom - padding.Bottom));
			}
		}

		public virtual void PaintOutlookIconBarDropDown(NavigationBarOutlookIconBarDropDown control, Graphics g)
		{
			Render(control.Popup != null && control.Popup.IsShown ? OutlookIconBarDropDownBackgroundPressedGlyph : control.ClientRectangle.Contains(control.PointToClient(System.Windows.Forms.Control.MousePosition)) ? OutlookIconBarDropDownBackgroundHoveredGlyph : OutlookIconBarDropDownBackgroundNormalGlyph, control, g, control.ClientRectangle);
			Padding padding = GetOutlookIconBarDropDownPadding(control);
			Render(NavigationBarOutlookIconBarDropDownForegroundGlyph, control, g, Rectangle.FromLTRB(padding.Left, padding.Top, control.Width - padding.Right, control.Height - padding.Bottom));
		}

		public virtual void Dispose()
		{
		}
	}

	/// <summary>The bar's paint manager of a theme without one of its own: the palette's colours.</summary>
	internal class PlainGroupedNavigationBarPaintManager : GroupedNavigationBarPaintManagerOffice2007ThemeBase
	{
		private static Glyph Plain(Color color)
		{
			return new Glyph(color, "");
		}

		protected override Glyph NavigationBarBackgroundGlyph { get { return Plain(SkinManager.Palette.Background); } }
		protected override Glyph CaptionBackgroundGlyph { get { return Plain(SkinManager.Palette.Caption); } }
		protected override Glyph GroupHeaderBackgroundNormalGlyph { get { return Plain(SkinManager.Palette.Caption); } }
		protected override Glyph GroupHeaderBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph GroupHeaderBackgroundPressedGlyph { get { return Plain(SkinManager.Palette.Caption); } }
		protected override Glyph GroupHeaderBackgroundPressedHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph GroupHeaderUpperBorderLineGlyph { get { return Plain(SkinManager.Palette.Border); } }
		protected override Glyph OutlookGroupHeaderBackgroundNormalGlyph { get { return Plain(SkinManager.Palette.Caption); } }
		protected override Glyph OutlookGroupHeaderBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph OutlookGroupHeaderBackgroundPressedGlyph { get { return Plain(SkinManager.Palette.Pressed); } }
		protected override Glyph OutlookGroupHeaderBackgroundPressedHoveredGlyph { get { return Plain(SkinManager.Palette.Pressed); } }
		protected override Glyph OutlookHeadersSplitterBackgroundGlyph { get { return Plain(SkinManager.Palette.Border); } }
		protected override Glyph OutlookIconBarBackgroundGlyph { get { return Plain(SkinManager.Palette.Caption); } }
		protected override Glyph OutlookIconBarHeaderButtonBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph OutlookIconBarHeaderButtonBackgroundPressedGlyph { get { return Plain(SkinManager.Palette.Pressed); } }
		protected override Glyph OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph { get { return Plain(SkinManager.Palette.Pressed); } }
		protected override Glyph OutlookIconBarDropDownBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph MinimizeButtonBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph CloseButtonBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
		protected override Glyph MinimizedContentDropDownBackgroundHoveredGlyph { get { return Plain(SkinManager.Palette.Hover); } }
	}

	/// <summary>Paints the items of a container with the glyphs and colours that a theme gives.</summary>
	public abstract partial class NavigationBarGroupItemsContainerPaintManagerOffice2007ThemeBase : INavigationBarGroupItemsContainerPaintManager
	{
		protected virtual Color ItemNormalTextColor { get { return Color.Empty; } }
		protected virtual Color ItemSelectedTextColor { get { return Color.Empty; } }
		protected virtual Color ItemHoveredTextColor { get { return Color.Empty; } }
		protected virtual Color ItemDisabledTextColor { get { return Color.Empty; } }
		protected virtual Glyph ContainerBackgroundGlyph { get { return null; } }
		protected virtual Glyph ItemNormalBackgroundGlyph { get { return null; } }
		protected virtual Glyph ItemHoveredBackgroundGlyph { get { return null; } }
		protected virtual Glyph ItemSelectedBackgroundGlyph { get { return null; } }
		protected virtual Glyph ItemSelectedHoveredBackgroundGlyph { get { return null; } }

		public virtual void PaintBackground(NavigationBarGroupItemsContainer control, Graphics g)
		{
			if (ContainerBackgroundGlyph != null)
				ContainerBackgroundGlyph.Render(control, g, control.ClientRectangle);
		}

		public virtual void PaintItem(NavigationBarItem item, Graphics g)
		{
			Glyph glyph = !item.Enabled ? ItemNormalBackgroundGlyph : item.Selected ? (item.Hovered ? ItemSelectedHoveredBackgroundGlyph : ItemSelectedBackgroundGlyph) : item.Hovered ? ItemHoveredBackgroundGlyph : ItemNormalBackgroundGlyph;
			if (glyph != null)
				glyph.Render(item, g, item.ClientRectangle);
			Color color = !item.Enabled ? ItemDisabledTextColor : item.Selected ? ItemSelectedTextColor : item.Hovered ? ItemHoveredTextColor : ItemNormalTextColor;
			if (color.IsEmpty)
				color = item.Enabled ? SkinManager.Palette.Foreground : SystemColors.GrayText;
			item.PaintImageAndText(g, color);
		}

		public virtual void Dispose()
		{
		}
	}

	/// <summary>The items' paint manager of a theme without one of its own: the palette's colours.</summary>
	internal class PlainNavigationBarGroupItemsContainerPaintManager : NavigationBarGroupItemsContainerPaintManagerOffice2007ThemeBase
	{
		protected override Glyph ItemHoveredBackgroundGlyph { get { return new Glyph(SkinManager.Palette.Hover, ""); } }
		protected override Glyph ItemSelectedBackgroundGlyph { get { return new Glyph(SkinManager.Palette.Pressed, ""); } }
		protected override Glyph ItemSelectedHoveredBackgroundGlyph { get { return new Glyph(SkinManager.Palette.Pressed, ""); } }
	}
}
