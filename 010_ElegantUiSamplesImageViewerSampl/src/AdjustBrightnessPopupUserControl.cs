/*
 * Hosts a slider for adjusting brightness inside an AdjustBrightnessPopup, forwarding each value
 * change to that popup. It also hosts a Cancel link that reverts the effect and hides the popup.
 * The slider runs from -100 to 100, and Reset returns it to 0 without sending anything to the
 * popup. The background is painted with the skin's popup menu texture.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class AdjustBrightnessPopupUserControl : UserControl
    {
        #region Controls

        LinkLabel CancelLinkLabel;
        TransparentTrackBar BrightnessTrackBar;

        void InitializeComponent()
        {
            CancelLinkLabel = new LinkLabel();
            BrightnessTrackBar = new TransparentTrackBar();
            SuspendLayout();

            CancelLinkLabel.AutoSize = true;
            CancelLinkLabel.Location = new Point(213, 47);
            CancelLinkLabel.Name = "CancelLinkLabel";
            CancelLinkLabel.Size = new Size(40, 13);
            CancelLinkLabel.TabIndex = 1;
            CancelLinkLabel.TabStop = true;
            CancelLinkLabel.Text = "Cancel";
            CancelLinkLabel.LinkClicked += CancelLinkLabel_LinkClicked;

            BrightnessTrackBar.BackColor = Color.FromArgb(250, 250, 250);
            BrightnessTrackBar.Location = new Point(3, 3);
            BrightnessTrackBar.Maximum = 100;
            BrightnessTrackBar.Minimum = -100;
            BrightnessTrackBar.Name = "BrightnessTrackBar";
            BrightnessTrackBar.Size = new Size(254, 45);
            BrightnessTrackBar.TabIndex = 0;
            BrightnessTrackBar.TickFrequency = 10;
            BrightnessTrackBar.ValueChanged += BrightnessTrackBar_ValueChanged;

            AutoSize = true;
            BackColor = Color.Transparent;
            Controls.Add(CancelLinkLabel);
            Controls.Add(BrightnessTrackBar);
            Name = "AdjustBrightnessPopupUserControl";
            Size = new Size(261, 70);
            Load += AdjustBrightnessPopupUserControl_Load;
            ResumeLayout(false);
            PerformLayout();
        }

        #endregion

        #region ctor

        public AdjustBrightnessPopupUserControl()
        {
            InitializeComponent();
        }

        void AdjustBrightnessPopupUserControl_Load(object sender, EventArgs e)
        {
            CancelLinkLabel.Font = SystemFonts.MenuFont;
        }

        #endregion

        #region ParentPopup

        /// <summary>
        /// Looks the hosting popup up on each access. The as-cast gives null when the host is not
        /// an AdjustBrightnessPopup, and both handlers below use the result unchecked, so the
        /// control must live inside one.
        /// </summary>
        AdjustBrightnessPopup ParentPopup
        {
            get
            {
                return Popup.GetParentPopup(this) as AdjustBrightnessPopup;
            }
        }

        #endregion

        #region Events

        void CancelLinkLabel_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // The effect is cancelled before the popup is hidden, so the image is already reverted
            // when the popup closes.
            AdjustBrightnessPopup popup = ParentPopup;
            popup.CancelEffect();
            popup.Hide();
        }

        #endregion

        #region GetPreferredSize

        public override Size GetPreferredSize(Size proposedSize)
        {
            return new Size(261, 70);
        }

        #endregion

        #region Reset

        /// <summary>
        /// Setting Value to 0 raises ValueChanged. The flag makes that handler return early, so
        /// resetting the slider for the next use does not send a zero adjustment to the popup.
        /// </summary>
        public void Reset()
        {
            _suspendTrackBarValueApplying = true;

            BrightnessTrackBar.Value = 0;

            _suspendTrackBarValueApplying = false;
        }

        #endregion

        #region Paint

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            TextureGlyph background = SkinManager.GetGlyph("PopupMenu.Normal.Background") as TextureGlyph;
            // When the skin has no such glyph, or it is not a TextureGlyph, the background is left
            // unpainted.
            if (background == null)
            {
                return;
            }

            background.Render(this, e.Graphics, ClientRectangle);
        }

        #endregion

        #region BrightnessTrackBar

        bool _suspendTrackBarValueApplying;

        void BrightnessTrackBar_ValueChanged(object sender, SliderValueChangedEventArgs e)
        {
            if (_suspendTrackBarValueApplying)
            {
                return;
            }

            AdjustBrightnessPopup parentPopup = ParentPopup;
            // Maps the slider range to -1.0 to 1.0; for example, a Value of 35 is sent as 0.35f
            // and -100 as -1.0f.
            parentPopup.AdjustBrightness(BrightnessTrackBar.Value/100.0f);
        }

        #endregion
    }
}
