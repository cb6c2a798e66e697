/*
 * Starts the Windows Forms sample. It turns on DPI awareness and visual styles, then fills the
 * shared style and font-size lists and seeds CurrentStyle. These steps run before
 * ApplicationLogic.Initialize and MainForm, so both find the data ready.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.StyleComposerSample
{
	internal class Program
	{
		static public readonly List<Style> Styles = new List<Style>();
		static public readonly List<float> FontSizes = new List<float>();
		static public readonly Style CurrentStyle = new Style("");

		Program()
		{
		}

		[STAThread]
		public static void Main()
		{
			ProcessDpiAwareSettings.IsProcessDpiAware = true;
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
			InitializeStyles();
			InitializeFontSizes();
			ApplicationLogic.Initialize();
			Application.Run(new MainForm());
		}

		static void InitializeFontSizes()
		{
			FontSizes.AddRange ( new float[] { 8, 9, 10, 10.5f, 11, 12, 14, 16, 18, 20, 22, 24, 26, 28, 36, 48, 72 } );
		}

		static void InitializeStyles()
		{
			Elegant.Ui.Samples.StyleComposerSample.Styles.InitializeStyles(Styles);
			// Index 0 is the Normal style because it is added first. An empty list here would
			// throw.
			Styles[0].CopyTo(CurrentStyle);
		}
	}
}
