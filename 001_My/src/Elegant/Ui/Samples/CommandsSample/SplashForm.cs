/*
 * Builds the splash window's look in InitializeComponent, which the constructor calls once; apart
 * from disposing its designer container, the form has no behaviour.
 */
using System.Windows.Forms;
using Elegant.Ui.Samples.CommandsSample.Properties;

namespace Elegant.Ui.Samples.CommandsSample
{
	/// <summary>
	/// Borderless, topmost splash form with no taskbar button and a wait cursor, shown while the
	/// main form is built.
	/// </summary>
	public class SplashForm : Form
	{
		private System.ComponentModel.IContainer components = null;

		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Windows Form Designer generated code

		/// <summary>
		/// DPI scaling from a 96-dpi design makes the 333×317 client size grow on higher-DPI
		/// screens.
		/// </summary>
		private void InitializeComponent()
		{
			this.SuspendLayout();
			// 
			// SplashForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
			this.BackgroundImage = Resources.commands_splash;
			this.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.ClientSize = new System.Drawing.Size(333, 317);
			this.Cursor = System.Windows.Forms.Cursors.WaitCursor;
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
			this.Name = "SplashForm";
			this.ShowInTaskbar = false;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "SplashForm";
			this.TopMost = true;
			this.ResumeLayout(false);
		}
		#endregion

		public SplashForm()
		{
			InitializeComponent();
		}
	}
}
