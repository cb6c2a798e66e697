/*
 * Entry point that turns on DPI awareness and a default theme, seeds pen settings into command
 * data, routes the clear command to one shared Drawing, then runs MainForm.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using Elegant.Ui;
using System.Drawing.Drawing2D;

namespace Elegant.Ui.Samples.ScribbleSample
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			ProcessDpiAwareSettings.IsProcessDpiAware = true;
			SkinManager.DefaultTheme = EmbeddedTheme.Baby;

			// Initial pen values are stored before MainForm is constructed.
			ApplicationCommands.PenThickness.Data = 2;
			ApplicationCommands.PenDashStyle.Data = DashStyle.Dash;
			ApplicationCommands.LineJoinStyle.Data = LineJoin.Round;
			ApplicationCommands.StartCap.Data = LineCap.Round;
			ApplicationCommands.EndCap.Data = LineCap.Round;
			ApplicationCommands.DashCap.Data = DashCap.Flat;
			ApplicationCommands.ClearDrawing.Executed += ClearDrawing_Executed;
		
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
			Application.Run(new MainForm());
		}

		/// <summary>
		/// Handler for the ClearDrawing command; it removes every polyline from the shared Drawing.
		/// </summary>
		static void ClearDrawing_Executed(object sender, CommandExecutedEventArgs e)
		{
			Drawing.ClearPolylines();
		}

		/// <summary>
		/// Single process-wide Drawing; readonly keeps the reference fixed.
		/// </summary>
		public static readonly Drawing Drawing = new Drawing();

		static Color _currentPenColor = Color.Red;
		public static Color CurrentPenColor
		{
			get { return _currentPenColor; }
			set { _currentPenColor = value; }
		}
	}
}
