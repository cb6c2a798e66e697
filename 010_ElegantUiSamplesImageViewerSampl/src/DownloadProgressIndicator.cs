using System;
using System.Drawing;
using System.Threading;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// A turning ring of dots that shows a download is under way. Its frame advances every 100 ms
	/// on a timer thread, which raises FrameChanged.
	/// </summary>
	internal static class DownloadProgressIndicator
	{
		private const int FrameCount = 8;
		private static int _frame;
		private static readonly Timer _timer = new Timer(Timer_Tick, null, 100, 100);

		public static event EventHandler FrameChanged;

		private static void Timer_Tick(object state)
		{
			_frame = (_frame + 1) % FrameCount;
			EventHandler handler = FrameChanged;
			if (handler != null)
				handler(null, EventArgs.Empty);
		}

		/// <summary>Draws the current frame above the middle of <paramref name="bounds"/>.</summary>
		public static void DrawIndicatorFrame(Rectangle bounds, Graphics graphics)
		{
			Point center = new Point(bounds.Left + bounds.Width / 2, bounds.Top + bounds.Height / 2 - 50);
			for (int i = 0; i < FrameCount; i++)
			{
				double angle = i * 2 * Math.PI / FrameCount;
				int alpha = 255 - ((i - _frame + FrameCount) % FrameCount) * 28;
				using (Brush brush = new SolidBrush(Color.FromArgb(alpha, SystemColors.Highlight)))
					graphics.FillEllipse(brush, center.X + (int)(16 * Math.Cos(angle)) - 4, center.Y + (int)(16 * Math.Sin(angle)) - 4, 8, 8);
			}
		}
	}
}
