[assembly: Elegant.Ui.CommandSourceAttribute("SampleProject.ApplicationCommands", "SampleProject.ApplicationCommands")]

namespace SampleProject
{
    // The application's commands, which the Commands Designer edits.
    public class ApplicationCommands
    {
        public static Elegant.Ui.Command Open = new Elegant.Ui.Command("Open");
        public static Elegant.Ui.Command Save = new Elegant.Ui.Command("Save");
    }
}
