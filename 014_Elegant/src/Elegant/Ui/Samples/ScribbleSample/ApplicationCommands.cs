/*
 * Declares eight shared named Command objects for the Scribble pen and drawing settings;
 * DrawingPanel reads the Data of the pen commands when it begins a stroke.
 */
using Elegant.Ui;

namespace Elegant.Ui.Samples.ScribbleSample
{
	public class ApplicationCommands
	{
		public ApplicationCommands()
		{
		}

		/// <summary>
		/// Static fields, so every reader and writer works with the same Command instance.
		/// </summary>
		public static Command ClearDrawing=new Command("ClearDrawing");
		public static Command DashCap=new Command("DashCap");
		public static Command EndCap=new Command("EndCap");
		public static Command StartCap=new Command("StartCap");
		public static Command LineJoinStyle=new Command("LineJoinStyle");
		public static Command PenDashStyle=new Command("PenDashStyle");
		public static Command PenThickness=new Command("PenThickness");
		public static Command PenColor=new Command("PenColor");
	}
}
