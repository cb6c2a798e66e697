using System.Drawing;

namespace Elegant.Ui.Samples.RibbonUISample
{
  /// <summary>
  /// Describes UI theme available for switching to
  /// </summary>
  public class Theme
  {
    /// <summary>
    /// Constructor
    /// </summary>
    /// <param name="name">Theme name</param>
    /// <param name="image">Preevaluated semi-transparent image with themed background witch will be displayed in the client area of splash screen</param>
    public Theme(string name, Image image)
    {
      themeImage = image;
      themeName = name;
    }

    /// <summary>
    /// Theme name
    /// </summary>
    public string Name
    {
      get
      {
        return themeName;
      }
    }

    /// <summary>
    /// Preevaluated semi-transparent image with themed background witch will be displayed in the client area of splash screen
    /// </summary>
    public Image Image
    {
      get
      {
        return themeImage;
      }
    }

    /// <summary>
    /// The constructor always overwrites this default, so Name returns null when null was passed
    /// in.
    /// </summary>
    private string themeName = string.Empty;
    private Image themeImage;
  }
}
