/*
 * Popup content with a contrast slider and a Cancel link. Slider moves go to the hosting
 * AdjustContrastPopup as a factor, with the starting value 100 mapping to 1.0. Cancel asks that
 * popup to undo the effect and then hides it. Reset puts the slider back to 100, and a flag keeps
 * that change from reaching the popup.
 */
using System;
using System.Windows.Forms;
using System.Drawing;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class AdjustContrastPopupUserControl : UserControl
    {
        private LinkLabel CancelLinkLabel;
        private TransparentTrackBar ContrastTrackBar;

        /// <summary>
        /// Set only inside Reset, so the slider change made by code is not applied as a new
        /// contrast.
        /// </summary>
        private bool _SuspendTrackBarValueApplying = false;

        private void InitializeComponent()
        {
            this.CancelLinkLabel = new System.Windows.Forms.LinkLabel();
            this.ContrastTrackBar = new Elegant.Ui.TransparentTrackBar();
            this.SuspendLayout();
            // 
            // CancelLinkLabel
            // 
            this.CancelLinkLabel.AutoSize = true;
            this.CancelLinkLabel.Location = new System.Drawing.Point(213, 47);
            this.CancelLinkLabel.Name = "CancelLinkLabel";
            this.CancelLinkLabel.Size = new System.Drawing.Size(40, 13);
            this.CancelLinkLabel.TabIndex = 1;
            this.CancelLinkLabel.TabStop = true;
            this.CancelLinkLabel.Text = "Cancel";
            this.CancelLinkLabel.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.CancelLinkLabel_LinkClicked);
            // 
            // ContrastTrackBar
            // 
            this.ContrastTrackBar.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(250)))), ((int)(((byte)(250)))), ((int)(((byte)(250)))));
            this.ContrastTrackBar.Location = new System.Drawing.Point(3, 3);
            this.ContrastTrackBar.Maximum = 300;
            this.ContrastTrackBar.Name = "ContrastTrackBar";
            this.ContrastTrackBar.Size = new System.Drawing.Size(254, 45);
            this.ContrastTrackBar.TabIndex = 0;
            this.ContrastTrackBar.TickFrequency = 10;
            this.ContrastTrackBar.Value = 100;
            this.ContrastTrackBar.ValueChanged += new Elegant.Ui.SliderValueChangedEventHandler(this.ContrastTrackBar_ValueChanged);
            // 
            // AdjustContrastPopupUserControl
            // 
            this.AutoSize = true;
            this.BackColor = System.Drawing.Color.Transparent;
            this.Controls.Add(this.CancelLinkLabel);
            this.Controls.Add(this.ContrastTrackBar);
            this.Name = "AdjustContrastPopupUserControl";
            this.Size = new System.Drawing.Size(261, 70);
            this.Load += new System.EventHandler(this.AdjustContrastPopupUserControl_Load);
            this.ResumeLayout(false);
            this.PerformLayout();


        }

        public AdjustContrastPopupUserControl()
        {
            InitializeComponent();
        }

        private void AdjustContrastPopupUserControl_Load(object sender, EventArgs e)
        {
            CancelLinkLabel.Font = SystemFonts.MenuFont;
        }

        private AdjustContrastPopup ParentPopup
        {
            get { return Popup.GetParentPopup(this) as AdjustContrastPopup; }
        }

        private void CancelLinkLabel_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            AdjustContrastPopup popup = ParentPopup;
            popup.CancelEffect();
            popup.Hide();
        }

        /// <summary>
        /// Returns the designer size whatever size is proposed, so AutoSize layout keeps this fixed
        /// size.
        /// </summary>
        public override Size GetPreferredSize(Size proposedSize)
        {
            return new Size(261, 70);
        }

        public void Reset()
        {
            _SuspendTrackBarValueApplying = true;
            ContrastTrackBar.Value = 100;
            _SuspendTrackBarValueApplying = false;
        }

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            TextureGlyph backgroundGlyph = SkinManager.GetGlyph("PopupMenu.Normal.Background") as TextureGlyph;
            if(backgroundGlyph == null)
                return;

            backgroundGlyph.Render(this, e.Graphics, ClientRectangle);
        }

        private void ContrastTrackBar_ValueChanged(object sender, SliderValueChangedEventArgs e)
        {
            if(_SuspendTrackBarValueApplying)
                return;

            AdjustContrastPopup popup = ParentPopup;
            // Divides by 100 to get the factor: 150 gives 1.5, and the maximum of 300 gives 3.0.
            popup.AdjustContrast(ContrastTrackBar.Value / 100f);
        }
    }
}
