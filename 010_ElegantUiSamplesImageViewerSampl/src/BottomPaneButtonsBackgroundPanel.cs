/*
 * Draws a bitmap resource stretched over its client area, reports that it should not create a
 * handle, and skips creating one in design mode.
 */
using System.Windows.Forms;

using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class BottomPaneButtonsBackgroundPanel : BottomPanePanel
    {
        protected override void PaintBackground(PaintEventArgs e)
        {
            e.Graphics.DrawImage(Resources.BottomPaneButtonsBackground, ClientRectangle);
        }

        public override bool ShouldCreateHandle
        {
            get
            {
                return false;
            }
        }

        /// <summary>
        /// In design mode base.CreateHandle is never reached, so the control stays without a window
        /// handle there.
        /// </summary>
        protected override void CreateHandle()
        {
            if (!IsInDesignMode)
            {
                base.CreateHandle();
            }
        }
    }
}
