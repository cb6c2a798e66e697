/*
 * User control whose constructor builds four prefilled, labeled data-entry fields.
 */
namespace Elegant.Ui.Samples.NavigationBarSample
{

    public partial class DataEntryUserControl : System.Windows.Forms.UserControl
    {
        public DataEntryUserControl()
        {
            // Creates and lays out the child fields before the control is used.
            InitializeComponent();
        }
    }
}
