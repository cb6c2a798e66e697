/*
 * Starts the sample by marking the process DPI-aware, registering the product name with
 * SkinManager, setting up visual styles and text rendering, then running MainForm.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.DataBindingSample {
	static class Program {
		public static readonly string ProductName = "DataBindingSample";

		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		static void Main() {
			ProcessDpiAwareSettings.IsProcessDpiAware = true;

			SkinManager.AddProduct(ProductName);
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
			Application.Run(new MainForm());
		}
	}
}
