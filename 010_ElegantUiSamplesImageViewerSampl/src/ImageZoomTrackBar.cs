/*
 * A vertical slider that shows and sets the image scale as a percent of
 * Program.MaximumImageScaleFactor. It reads the scale at construction and on each
 * ImageScaleFactorChanged, and writes it back whenever its value changes.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	internal class ImageZoomTrackBar : Slider
	{
		public ImageZoomTrackBar()
		{
			Orientation = Orientation.Vertical;

			TickStyle = TickStyle.None;

			AutoSize = false;
			SmallChange = 1;
			LargeChange = 10;

			Dock = DockStyle.Fill;

			Style = SliderStyle.Vertical;

			// The lowest position maps back to a scale of exactly 1.0; e.g. a maximum factor of 4
			// gives Minimum 25, and 25/100*4 = 1.0.
			Minimum = Convert.ToInt32( ( 1.0 / Program.MaximumImageScaleFactor ) * 100.0 );
			Maximum = 100;

			UpdateValue();

			Program.ImageScaleFactorChanged += Program_ImageScaleFactorChanged;
		}

		private void Program_ImageScaleFactorChanged( object sender, EventArgs e )
		{
			UpdateValue();
		}

		private void UpdateValue()
		{
			Value = Convert.ToInt32( ( Program.ImageScaleFactor / Program.MaximumImageScaleFactor ) * 100.0 );
		}

		protected override void OnValueChanged( SliderValueChangedEventArgs e )
		{
			base.OnValueChanged( e );

			Program.ImageScaleFactor = ( ( double )Value / 100.0 ) * Program.MaximumImageScaleFactor;
		}

		/// <summary>
		/// The slider never reports focus and never draws focus or keyboard cues.
		/// </summary>
		public override bool Focused
		{
			get
			{
				return false;
			}
		}

		protected override bool ShowFocusCues
		{
			get
			{
				return false;
			}
		}

		protected override bool ShowKeyboardCues
		{
			get
			{
				return false;
			}
		}
	}
}
