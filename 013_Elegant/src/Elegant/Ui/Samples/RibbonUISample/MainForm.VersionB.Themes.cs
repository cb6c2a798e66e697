/*
 * Defines the themes the form can offer as static fields, each a Theme that pairs a display name
 * with a resource image, and adds two static string-keyed image caches. Because every field is
 * static readonly, all MainForm instances share the same Theme objects and caches. They are
 * created once, when the class is first initialized, and each field always refers to the same
 * object after that.
 */
using System.IO;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.RibbonUISample.Properties;
using File=System.IO.File;
using Path=System.IO.Path;
using System.Collections.Generic;

namespace Elegant.Ui.Samples.RibbonUISample
{
    using WshShell = IWshRuntimeLibrary.WshShell;
    using IWshShortcut = IWshRuntimeLibrary.IWshShortcut;


    public partial class MainForm : Form
    {
        /// <summary>
        /// The twelve Office 2013 themes form four colour groups of three background shades. All
        /// three shades in a group reuse one 16x16 resource image, so the icon cannot tell them
        /// apart and only Name distinguishes them.
        /// </summary>
        public static readonly Theme Office2013AzureWhiteTheme = new Theme("Office 2013 Azure White", Resources.Office2013Azure16x16);
        public static readonly Theme Office2013AzureLightGreyTheme = new Theme("Office 2013 Azure LightGrey", Resources.Office2013Azure16x16);
        public static readonly Theme Office2013AzureDarkGreyTheme = new Theme("Office 2013 Azure DarkGrey", Resources.Office2013Azure16x16);
        public static readonly Theme Office2013GreenWhiteTheme = new Theme("Office 2013 Green White", Resources.Office2013Green16x16);
        public static readonly Theme Office2013GreenLightGreyTheme = new Theme("Office 2013 Green LightGrey", Resources.Office2013Green16x16);
        public static readonly Theme Office2013GreenDarkGreyTheme = new Theme("Office 2013 Green DarkGrey", Resources.Office2013Green16x16);
        public static readonly Theme Office2013OrangeWhiteTheme = new Theme("Office 2013 Orange White", Resources.Office2013Orange16x16);
        public static readonly Theme Office2013OrangeLightGreyTheme = new Theme("Office 2013 Orange LightGrey", Resources.Office2013Orange16x16);
        public static readonly Theme Office2013OrangeDarkGreyTheme = new Theme("Office 2013 Orange DarkGrey", Resources.Office2013Orange16x16);
        public static readonly Theme Office2013RedWhiteTheme = new Theme("Office 2013 Red White", Resources.Office2013Red16x16);
        public static readonly Theme Office2013RedLightGreyTheme = new Theme("Office 2013 Red LightGrey", Resources.Office2013Red16x16);
        public static readonly Theme Office2013RedDarkGreyTheme = new Theme("Office 2013 Red DarkGrey", Resources.Office2013Red16x16);
        /// <summary>
        /// From here on, each theme has its own distinct resource image instead of a shared 16x16
        /// one.
        /// </summary>
        public static readonly Theme Office2007BlueTheme = new Theme("Office 2007 Blue", Resources.Office2007Blue);
        public static readonly Theme Office2007BlackTheme = new Theme("Office 2007 Black", Resources.Office2007Black);
        public static readonly Theme Office2007SilverTheme = new Theme("Office 2007 Silver", Resources.Office2007Silver);
        public static readonly Theme Office2010TpTheme = new Theme("Office 2010 TP", Resources.Office2010Tp);
        public static readonly Theme Windows7Theme = new Theme("Windows 7", Resources.Windows7System);
        public static readonly Theme Office2010BlackTheme = new Theme("Office 2010 Black", Resources.Office2010Black);
		public static readonly Theme Office2010BlueTheme = new Theme("Office 2010 Blue", Resources.Office2010Blue);
        public static readonly Theme Office2010SilverTheme = new Theme("Office 2010 Silver", Resources.Office2010Silver);
        public static readonly Theme SystemTheme = new Theme("System", Resources.System);
        /// <summary>
        /// There are separate caches for large and small images, keyed by string. Being static,
        /// they outlive any single form, and stored images stay referenced for the life of the
        /// process unless removed. Dictionary is not synchronized for concurrent writes.
        /// </summary>
        private static readonly Dictionary<string, Image> FileLargeImageCache = new Dictionary<string, Image>();
        private static readonly Dictionary<string, Image> FileSmallImageCache = new Dictionary<string, Image>();
    }
}
