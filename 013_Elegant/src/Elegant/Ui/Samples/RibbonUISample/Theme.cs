/*
 * Holds a theme's display name and image. The constructor sets both once and the class exposes
 * them read-only.
 */
using System.Drawing;

namespace Elegant.Ui.Samples.RibbonUISample
{
    public class Theme
    {
        private readonly string _themeName = string.Empty;
        private readonly Image _themeImage;

        /// <summary>
        /// Neither argument is checked, so Name or Image can be null.
        /// </summary>
        public Theme(string name, Image image)
        {
            _themeImage = image;
            _themeName = name;
        }

        public string Name
        {
            get { return _themeName; }
        }

        public Image Image
        {
            get { return _themeImage; }
        }
    }
}
