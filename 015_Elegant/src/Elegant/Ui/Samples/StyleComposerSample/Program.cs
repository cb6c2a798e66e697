/*
 * Launches the style composer sample. It enables DPI awareness and visual styles, fills the shared
 * style and font-size lists, initializes the application logic, then runs MainForm. CurrentStyle
 * is filled from the first loaded style, so both lists are ready before MainForm is created.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.StyleComposerSample
{
    internal static class Program
    {
        public static readonly List<Style> Styles = new List<Style>();
        public static readonly List<float> FontSizes = new List<float>();

        public static readonly Style CurrentStyle = new Style("");

        [STAThread]
        private static void Main()
        {
            ProcessDpiAwareSettings.IsProcessDpiAware = true;
        
            Application.EnableVisualStyles();
            // Both calls must come before any window is created, because
            // SetCompatibleTextRenderingDefault throws once a window exists.
            Application.SetCompatibleTextRenderingDefault(false);

            InitializeStyles();
            InitializeFontSizes();

            ApplicationLogic.Initialize();

            Application.Run(new MainForm());
        }

        private static void InitializeFontSizes()
        {
            FontSizes.AddRange(new[]
            {
                8.0F, 9.0F, 10.0F, 10.5F, 11.0F, 12.0F, 14.0F, 16.0F, 18.0F, 20.0F,
                22.0F, 24.0F, 26.0F, 28.0F, 36.0F, 48.0F, 72.0F
            });   
        }

        private static void InitializeStyles()
        {
            Elegant.Ui.Samples.StyleComposerSample.Styles.InitializeStyles(Styles);
            // Throws if Styles is still empty after loading.
            Styles[0].CopyTo(CurrentStyle);
        }
    }
}
