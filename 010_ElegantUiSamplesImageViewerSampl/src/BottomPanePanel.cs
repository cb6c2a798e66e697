/*
 * A panel that is transparent outside design mode and, once the main form exists, follows its
 * glass setting: the themed background is used only when glass is off or in design mode. The
 * constructor subscribes to main-form initialization, which then subscribes to glass changes.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	internal class BottomPanePanel : Panel
	{
		public BottomPanePanel()
		{
			if ( !Control.IsInDesignMode )
			{
				SetStyle( ControlStyles.SupportsTransparentBackColor, true );
				BackColor = Color.Transparent;
			}

			Program.MainFormInitialized += Program_MainFormInitialized;
		}

		private void Program_MainFormInitialized( object sender, EventArgs e )
		{
			// Applies the glass state at once, since glass may already be on before any change
			// event fires.
			ReflectGlassEnabledChanged();

			if ( Program.MainForm != null )
			{
				Program.MainForm.GlassEnabledChanged += MainForm_GlassEnabledChanged;
			}
		}

		private void MainForm_GlassEnabledChanged( object sender, EventArgs e )
		{
			ReflectGlassEnabledChanged();
		}

		private void ReflectGlassEnabledChanged()
		{
			if ( Program.MainForm != null )
			{
				UseVisualThemeForBackground = !Program.MainForm.GlassEnabled || Control.IsInDesignMode;
			}
		}
	}
}
