/*
 * A scroll button that keeps asking its parent indicator to scroll while the pointer hovers over
 * it, and draws an up or down arrow. A change in hover state starts or stops a 50 ms timer. Each
 * tick casts Parent to RibbonInformativenessIndicator, so the button has to sit directly inside
 * one.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
	internal class RibbonInformativenessIndicatorScrollButton : Button
	{
		const int FixedHeight = 12;

		const int _ScrollStepInPixels = 10;

		public readonly bool IsTop;

		Timer _HoveringTimer;

		static TextureGlyph _TopArrowGlyph;

		static TextureGlyph _BottomArrowGlyph;

		public RibbonInformativenessIndicatorScrollButton( bool isTop )
		{
			IsTop = isTop;

			_HoveringTimer = new Timer();
			_HoveringTimer.Interval = 50;
			_HoveringTimer.Tick += new EventHandler( HoveringTimer_Tick );
		}


		/// <summary>
		/// A top button sends +10 per tick and a bottom button sends -10, which is about 200 pixels
		/// a second while hovered.
		/// </summary>
		void HoveringTimer_Tick( object sender, EventArgs e )
		{
			( ( RibbonInformativenessIndicator )Parent ).IncreaseScrollPosition( _ScrollStepInPixels * ( IsTop ? 1 : -1 ) );
		}
		protected override void OnHoveredChanged( EventArgs e )
		{
			base.OnHoveredChanged( e );

			// Scrolling stops as soon as the hover ends.
			_HoveringTimer.Enabled = Hovered;
		}

		public override Size GetPreferredSize( Size proposedSize )
		{
			// Only the height matters here, 12 scaled by ContentScale. The width is reported as 0.
			return new Size( 0, ContentScale.ScaleHeight( FixedHeight ) );
		}

		protected override void OnPaintForeground( PaintEventArgs e )
		{
			TextureGlyph glyph;

			if( IsTop )
			{
				// Each arrow glyph is static and is built on first paint, so all buttons pointing
				// the same way share it.
				if( _TopArrowGlyph == null )
				{
					_TopArrowGlyph = new TextureGlyph( "NormalTopScrollButtonArrow", new Padding( 0 ), Properties.Resources.NormalTopScrollButtonArrow );
				}
				glyph = _TopArrowGlyph;
			}
			else
			{
				if( _BottomArrowGlyph == null )
				{
					_BottomArrowGlyph = new TextureGlyph( "NormalBottomScrollButtonArrow", new Padding( 0 ), Properties.Resources.NormalBottomScrollButtonArrow );
				}
				glyph = _BottomArrowGlyph;
			}

			glyph.GlyphAlignment = DockStyle.Fill;
			( ( Glyph )glyph ).Render( this, e.Graphics, ClientRectangle );
		}
	}
}
