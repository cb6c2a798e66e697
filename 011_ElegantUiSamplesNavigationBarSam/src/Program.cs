/*
 * Starts the application with visual styles enabled and keeps the main form in a static field that
 * other code reads through MainForm.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	internal static class Program
	{
		private static MainForm _mainForm;

		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		private static void Main()
		{
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);
            Application.Run(_mainForm = new MainForm());
		}

		public static MainForm MainForm
		{
			get
			{
				return _mainForm;
			}
		}
	}
}
