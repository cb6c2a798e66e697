namespace Elegant.Ui.Samples.RibbonUISample {
    using System;
    using Microsoft.VisualBasic.ApplicationServices;

    internal class Program : WindowsFormsApplicationBase {
        public Program() {
            this.EnableVisualStyles = true;
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        protected override void OnCreateSplashScreen() {
            if (SystemInfo.IsWindowsXPOrHigher) {
                this.SplashScreen = new SplashForm();
            }
        }
        
        [System.Diagnostics.DebuggerStepThroughAttribute()]
        protected override void OnCreateMainForm() {
            this.MainForm = new MainForm();
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBuilder", "10.0.0.0")]
        [global::System.STAThreadAttribute()]
        [global::System.Diagnostics.DebuggerStepThroughAttribute()]
        static void Main(string[] args) {
            ProcessDpiAwareSettings.IsProcessDpiAware = true;
            
            Program app = new Program();
            app.Run(args);
            
            Properties.Settings.Default.Save();
        }
    }
}
