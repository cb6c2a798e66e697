/*
 * Mirrors one RibbonGroup as a panel. It creates a ControlInformativenessIndicator child for each
 * Elegant.Ui.Control in the group, draws the group's name and expanded state as a header, and
 * stacks the child indicators below that header only while the group is expanded. Callers can read
 * the widest preferred text width among the children and then push one common width back to all of
 * them. The bold font and its native handle are created lazily on first use and released in
 * Dispose.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
	internal class RibbonGroupInformativenessIndicator : Control
	{
		public readonly RibbonGroup Group;
		private Font _fontCache;
		private IntPtr _nativeFontCache;

		public RibbonGroupInformativenessIndicator(RibbonGroup group)
		{
			this.Group = group;

			this.SuspendLayout();
			try
			{
				// Only children that are Elegant.Ui.Control get an indicator, so Controls holds
				// only ControlInformativenessIndicator instances, which the casting foreach loops
				// below rely on.
				foreach (System.Windows.Forms.Control childControl in this.Group.Controls)
				{
					Elegant.Ui.Control controlThatIsControl = childControl as Ui.Control;
					if (controlThatIsControl != null)
						this.Controls.Add(new ControlInformativenessIndicator(controlThatIsControl));
				}
			}
			finally
			{
				// Passing false resumes layout without forcing an immediate layout pass.
				this.ResumeLayout(false);
			}

			this.Padding = new Padding(5);
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (_fontCache != null)
				{
					_fontCache.Dispose();
					_fontCache = null;
				}
			}

			// The native font handle is deleted whether or not disposing is true, because it is an
			// unmanaged GDI object rather than a managed one.
			if (_nativeFontCache != IntPtr.Zero)
			{
				WinApi.DeleteObject(_nativeFontCache);
				_nativeFontCache = IntPtr.Zero;
			}

			base.Dispose(disposing);
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			// The header band is two bold-font lines tall: with a 15-pixel font that is 30 pixels.
			// The preferred height of each child is added only while the group is expanded, and
			// the returned width is 0.
			int height = this.FontCache.Height * 2; // per group
			if (this.Group.Expanded)
			{
				foreach (ControlInformativenessIndicator controlIndicator in this.Controls)
					height += controlIndicator.GetPreferredSize(Size.Empty).Height;
			}
			return new Size(0, height);
		}

		public int PreferredMaximumControlTextWidth
		{
			get
			{
				// Stays 0 when there are no child indicators.
				int preferredMaximumControlTextWidth = 0;
				foreach (ControlInformativenessIndicator control in this.Controls)
				{
					int controlPreferredMaximumControlTextWidth = control.PreferredControlTextSize.Width;
					if (preferredMaximumControlTextWidth < controlPreferredMaximumControlTextWidth)
						preferredMaximumControlTextWidth = controlPreferredMaximumControlTextWidth;
				}
				return preferredMaximumControlTextWidth;
			}
		}

		public void SetControlTextWidth(int controlTextWidth)
		{
			foreach (ControlInformativenessIndicator control in this.Controls)
				control.ControlTextWidth = controlTextWidth;
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			base.PaintBackground(e);

			Rectangle clientAreaRectangle = this.DisplayRectangle;
			using (SolidBrush brush = new SolidBrush(Color.FromArgb(20, Color.White)))
				e.Graphics.FillRectangle(brush, clientAreaRectangle);
		}

		public Font FontCache
		{
			get
			{
				if (_fontCache == null)
					_fontCache = new Font(SystemFonts.MenuFont, FontStyle.Bold);
				return _fontCache;
			}
		}

		public IntPtr NativeFontCache
		{
			get
			{
				// Converts FontCache to an HFONT once for GdiUtilities.DrawText and reuses it
				// until Dispose deletes it.
				if (_nativeFontCache == IntPtr.Zero)
					_nativeFontCache = this.FontCache.ToHfont();
				return _nativeFontCache;
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			// draw description
			Rectangle textRectangle = this.ClientRectangle;
			textRectangle.X += this.Padding.Left;
			textRectangle.Width -= this.Padding.Left;
			// Starts the text half a font line down, inside the two-line header band.
			textRectangle.Y += this.FontCache.Height / 2;
			textRectangle.Height -= this.FontCache.Height / 2;
			string groupStatus = this.Group.Text + ": " + (this.Group.Expanded ? "Expanded" : "Collapsed");
			// The rectangle is mapped with RectangleToWindowfulParent before drawing, so DrawText
			// receives coordinates relative to that parent window rather than to this control.
			GdiUtilities.DrawText(e.Graphics, Control.RectangleToWindowfulParent(this, textRectangle), NativeFontCache, this.ForeColor, Elegant.Ui.Interop.DRAWTEXTFLAGS.DT_SINGLELINE, groupStatus);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			int top;
			Size size;

			Rectangle displayRectangle = this.ClientRectangle;
			// Children start two lines of this.Font below the top of the client area.
			top = displayRectangle.Top + this.Font.Height * 2;
			foreach (ControlInformativenessIndicator indicator in this.Controls)
			{
				size = indicator.GetPreferredSize(Size.Empty);

				Rectangle clientRectangle = this.ClientRectangle;
				size.Width = clientRectangle.Width;

				// Collapsed groups give each indicator empty bounds, which hides it; top still
				// advances, but nothing is placed with it.
				if (this.Group.Expanded)
					indicator.Bounds = new Rectangle(new Point(this.ClientRectangle.Left, top), size);
				else
					indicator.Bounds = Rectangle.Empty;

				top += size.Height;
			}
		}

		public void UpdateScreenTips()
		{
			// Forwards the request to every child indicator.
			foreach (ControlInformativenessIndicator control in this.Controls)
				control.UpdateScreenTip();
		}
	}
}
