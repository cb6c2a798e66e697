/*
 * Mirrors a ribbon tab page with one RibbonGroupInformativenessIndicator for each RibbonGroup
 * directly on the page, in the page's control order. Layout stacks these children top to bottom at
 * full client width. It then gives every child the same text width, the largest
 * PreferredMaximumControlTextWidth among them. Preferred height is the sum of the children's
 * preferred heights, and UpdateScreenTips passes the call on to each child.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
    internal class RibbonTabPageInformativenessIndicator : Control
    {
        public readonly RibbonTabPage TabPage;

        public RibbonTabPageInformativenessIndicator(RibbonTabPage tabPage)
        {
            // Must come before the translucent BackColor below, since WinForms rejects a
            // non-opaque back color without this style.
            this.SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            this.BackColor = Color.FromArgb(70, Color.LightBlue);
            this.TabPage = tabPage;
            this.SuspendLayout();
            // Only direct children are checked; controls that are not RibbonGroup are skipped.
            foreach (System.Windows.Forms.Control childControl in this.TabPage.Controls)
            {
                RibbonGroup ribbonGroup = childControl as RibbonGroup;
                if (ribbonGroup != null)
                {
                    this.Controls.Add(new RibbonGroupInformativenessIndicator(ribbonGroup));
                }
            }
            this.ResumeLayout(false);
        }

        public override Size GetPreferredSize(Size proposedSize)
        {
            int height = 0;
            // The cast relies on the constructor adding nothing but
            // RibbonGroupInformativenessIndicator; any other child type would throw here.
            foreach (RibbonGroupInformativenessIndicator child in this.Controls)
            {
                height += child.GetPreferredSize(Size.Empty).Height;
            }
            return new Size(0, height);
        }

        protected override void OnLayout(LayoutEventArgs levent)
        {
            // Example: children 20, 30 and 25 high get tops 0, 20 and 50 below the client top.
            int top = this.ClientRectangle.Top;
            int widthOfControlText = 0;
            foreach (RibbonGroupInformativenessIndicator child in this.Controls)
            {
                Size childControlSize = child.GetPreferredSize(Size.Empty);
                int maximumControlTextWidth = child.PreferredMaximumControlTextWidth;
                if (widthOfControlText < maximumControlTextWidth)
                {
                    widthOfControlText = maximumControlTextWidth;
                }
                childControlSize.Width = this.ClientRectangle.Width;
                child.Bounds = new Rectangle(new Point(this.ClientRectangle.Left, top), childControlSize);
                top += childControlSize.Height;
            }
            // A second pass is needed because the widest text is known only after every child is
            // visited; widths 40, 60 and 50 all become 60.
            foreach (RibbonGroupInformativenessIndicator child in this.Controls)
            {
                child.SetControlTextWidth(widthOfControlText);
            }
        }

        public void UpdateScreenTips()
        {
            foreach (RibbonGroupInformativenessIndicator child in this.Controls)
            {
                child.UpdateScreenTips();
            }
        }
    }
}
