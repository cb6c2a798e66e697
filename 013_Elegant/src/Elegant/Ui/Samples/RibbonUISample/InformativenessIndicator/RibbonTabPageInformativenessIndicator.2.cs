/*
 * Stacks one group indicator per ribbon group of a tab page from top to bottom, each as wide as
 * this control, on a translucent light blue background. The preferred height is the sum of the
 * children's preferred heights. Layout first places every child and finds the widest preferred
 * text width, then gives that width to all children so their columns line up.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
  /// <summary>
  /// Visualizes informativeness of a <see cref="RibbonTabPage"/> and its contents
  /// </summary>
  internal class RibbonTabPageInformativenessIndicator : Control
  {
    public readonly RibbonTabPage TabPage;

    public RibbonTabPageInformativenessIndicator(RibbonTabPage tabPage)
    {
      SetStyle(ControlStyles.SupportsTransparentBackColor, true);
      BackColor = Color.FromArgb(70, Color.LightBlue);
      TabPage = tabPage;

      // The foreach cast requires every child of the tab page to be a RibbonGroup; any other child
      // throws InvalidCastException.
      foreach (RibbonGroup group in TabPage.Controls)
      {
        Controls.Add(new RibbonGroupInformativenessIndicator(group));
      }
    }

    public override Size GetPreferredSize(Size proposedSize)
    {
      int height = 0;
      foreach (RibbonGroupInformativenessIndicator groupControlIndicator in Controls)
      {
        height += groupControlIndicator.GetPreferredSize(Size.Empty).Height;
      }

      return new Size(0, height);
    }

    protected override void OnLayout(LayoutEventArgs levent)
    {
      int top = ClientRectangle.Top;
      int maxControlTextWidth = 0;

      foreach (RibbonGroupInformativenessIndicator groupControlIndicator in Controls)
      {
        Size preferedSize = groupControlIndicator.GetPreferredSize(Size.Empty);
        int preferredMaximumControlTextWidth = groupControlIndicator.PreferredMaximumControlTextWidth;
        if (maxControlTextWidth < preferredMaximumControlTextWidth)
        {
          maxControlTextWidth = preferredMaximumControlTextWidth;
        }

        preferedSize.Width = ClientRectangle.Width;
        groupControlIndicator.Bounds = new Rectangle(new Point(ClientRectangle.Left, top), preferedSize);
        top += preferedSize.Height;
      }

      // A second pass is needed because the widest text width is known only after every child has
      // been visited.
      foreach (RibbonGroupInformativenessIndicator groupControlIndicator in Controls)
      {
        groupControlIndicator.SetControlTextWidth(maxControlTextWidth);
      }
    }

    public void UpdateScreenTips()
    {
      foreach (RibbonGroupInformativenessIndicator groupControlIndicator in Controls)
      {
        groupControlIndicator.UpdateScreenTips();
      }
    }
  }
}
