namespace SampleProject
{
    // The form being designed, whose designer opens the Commands Designer.
    public class MainForm : System.Windows.Forms.Form
    {
    }
}
