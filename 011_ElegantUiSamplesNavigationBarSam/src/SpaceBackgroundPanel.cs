/*
 * Paints a black panel with drifting gray stars and an optional image centred on top. Stars are
 * created on the first timer tick after the list is cleared, which happens on every resize. Each
 * tick moves a shared offset one pixel right and down and repaints, and painting adds that offset
 * to each star's stored position and wraps it. The timer runs only while StarMovementEnabled is
 * true, so no stars exist until movement is enabled.
 */
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	internal class SpaceBackgroundPanel : Panel
	{
		private const int StarMovementTimerInterval = 30;
		/// <summary>
		/// One star per 600 square pixels of panel area.
		/// </summary>
		private const int StarsDensityDivider = 600;

		private Size _starsOffset;
		
		private readonly System.Random _random = new System.Random(System.Environment.TickCount);
		private readonly Size _starMovementDelta = new Size(1, 1);

		private Image _selectedPlanetImage;
		private readonly Timer _starMovementTimer;
		private readonly List<Star> _stars = new List<Star>();

		public SpaceBackgroundPanel()
		{
			_starMovementTimer = new Timer();
			_starMovementTimer.Interval = StarMovementTimerInterval;
			_starMovementTimer.Tick += new System.EventHandler(StarMovementTimer_Tick);
		}

		private Color GetRandomColor()
		{
			// Zero hue and saturation give a gray whose lightness is random, from black toward
			// white.
			return new HSL(0.0, 0.0, _random.NextDouble()).ToRgb();
		}

		private void StarMovementTimer_Tick(object sender, System.EventArgs e)
		{
			if (_stars.Count == 0)
			{
				GenerateStars();
			}

			_starsOffset += _starMovementDelta;

			// The offset drops back to zero once it passes the panel size, so it stays within
			// 0..Width and 0..Height.
			if (_starsOffset.Width > Width)
			{
				_starsOffset = new Size(0, _starsOffset.Height);
			}

			if (_starsOffset.Height > Height)
			{
				_starsOffset = new Size(_starsOffset.Width, 0);
			}

			Invalidate(true);
		}

		private void GenerateStars()
		{
			for (int starIndex = GetStarsCount(), i = 0; i < starIndex; i++)
			{
				_stars.Add(new Star(new Point(_random.Next(Width), _random.Next(Height)), GetStarSize(), GetRandomColor()));
			}
		}

		private int GetStarSize()
		{
			// Next(0, 10) returns 0 to 9, so eight of the ten values give a 1-pixel star and two
			// give a 2-pixel star.
			if (_random.Next(0, 10) <= 7)
			{
				return 1;
			}
			else
			{
				return 2;
			}
		}

		public Image SelectedPlanetImage
		{
			get
			{
				return _selectedPlanetImage;
			}
			set
			{
				_selectedPlanetImage = value;
			}
		}

		protected override void OnPaintBackground(PaintEventArgs pevent)
		{
			using (SolidBrush blackFillBrush = new SolidBrush(Color.Black))
			{
				pevent.Graphics.FillRectangle(blackFillBrush, ClientRectangle);
			}

			foreach (Star star in _stars)
			{
				using (SolidBrush starFillBrush = new SolidBrush(star.Color))
				{
					Point coordinates = star.Coordinates;
					coordinates += _starsOffset;

					// Because the offset never exceeds the panel size, one subtraction brings a
					// star back in. With Width 300, a star at x 250 and an offset of 100 draws at
					// x 50.
					if (coordinates.X > base.Width)
					{
						coordinates = new Point(coordinates.X - Width, coordinates.Y);
					}

					if (coordinates.Y > base.Height)
					{
						coordinates = new Point(coordinates.X, coordinates.Y - Height);
					}

					pevent.Graphics.FillRectangle(starFillBrush, new Rectangle(coordinates, new Size(star.Size, star.Size)));
				}
			}

			Image selectedPlanetImage = SelectedPlanetImage;

			if (selectedPlanetImage != null)
			{
				// Integer halves of the leftover space centre the image, and it goes negative when
				// the image is larger than the panel.
				pevent.Graphics.DrawImage(selectedPlanetImage, (Width - selectedPlanetImage.Width) / 2, (Height - selectedPlanetImage.Height) / 2);
			}
		}

		protected override void OnSizeChanged(System.EventArgs e)
		{
			base.OnSizeChanged(e);

			// The stars were placed for the old size, so they are discarded and rebuilt on the
			// next timer tick.
			_stars.Clear();
		}

		private int GetStarsCount()
		{
		    Size size = Size;
		    // Example: a 600x400 panel gives 240000 / 600 = 400 stars.
		    return size.Width * size.Height / StarsDensityDivider;
		}

		private bool _starMovementEnabled;
		public bool StarMovementEnabled
		{
			get
			{
				return _starMovementEnabled;
			}
			set
			{
				_starMovementEnabled = value;
				_starMovementTimer.Enabled = value;
			}
		}

	    private class Star
		{
            private Point _coordinates;
		    public readonly int Size;
		    private Color _color;

            public Star(Point coordinates, int size, Color color)
			{
				Size = size;
				_coordinates = coordinates;
				_color = color;
			}

			public Point Coordinates
			{
				get
				{
					return _coordinates;
				}
				set
				{
					_coordinates = value;
				}
			}

			public Color Color
			{
				get
				{
					return _color;
				}
				set
				{
					_color = value;
				}
			}
		}
	}
}
