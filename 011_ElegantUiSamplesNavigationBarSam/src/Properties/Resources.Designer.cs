using System.Drawing;

namespace Elegant.Ui.Samples.NavigationBarSample.Properties
{
	/// <summary>The sample's images, looked up by name in its embedded resources.</summary>
	internal class Resources
	{
		private static System.Resources.ResourceManager _resourceManager;

		internal static System.Resources.ResourceManager ResourceManager
		{
			get { return _resourceManager ?? (_resourceManager = new System.Resources.ResourceManager("Elegant.Ui.Samples.NavigationBarSample.Properties.Resources", typeof(Resources).Assembly)); }
		}

		private static Bitmap Get(string name)
		{
			return (Bitmap)ResourceManager.GetObject(name);
		}

		internal static Bitmap _1up { get { return Get("_1up"); } }
		internal static Bitmap Adapter { get { return Get("Adapter"); } }
		internal static Bitmap Black32x32 { get { return Get("Black32x32"); } }
		internal static Bitmap Blue32x32 { get { return Get("Blue32x32"); } }
		internal static Bitmap BoxZelda { get { return Get("BoxZelda"); } }
		internal static Bitmap CartridgeZelda { get { return Get("CartridgeZelda"); } }
		internal static Bitmap Console { get { return Get("Console"); } }
		internal static Bitmap Customization { get { return Get("Customization"); } }
		internal static Bitmap Earth { get { return Get("Earth"); } }
		internal static Bitmap Fazer { get { return Get("Fazer"); } }
		internal static Bitmap HDD_Black { get { return Get("HDD_Black"); } }
		internal static Bitmap HDD_Cobalt { get { return Get("HDD_Cobalt"); } }
		internal static Bitmap HDD_Green { get { return Get("HDD_Green"); } }
		internal static Bitmap HDD_Metallic { get { return Get("HDD_Metallic"); } }
		internal static Bitmap HDD_Orange { get { return Get("HDD_Orange"); } }
		internal static Bitmap HDD_Purple { get { return Get("HDD_Purple"); } }
		internal static Bitmap HDD_Snowy { get { return Get("HDD_Snowy"); } }
		internal static Bitmap HDDGroup { get { return Get("HDDGroup"); } }
		internal static Bitmap Jupiter { get { return Get("Jupiter"); } }
		internal static Bitmap Kbd_0 { get { return Get("Kbd_0"); } }
		internal static Bitmap Kbd_1 { get { return Get("Kbd_1"); } }
		internal static Bitmap Kbd_2 { get { return Get("Kbd_2"); } }
		internal static Bitmap Kbd_3 { get { return Get("Kbd_3"); } }
		internal static Bitmap Kbd_4 { get { return Get("Kbd_4"); } }
		internal static Bitmap Kbd_5 { get { return Get("Kbd_5"); } }
		internal static Bitmap Kbd_6 { get { return Get("Kbd_6"); } }
		internal static Bitmap Kbd_7 { get { return Get("Kbd_7"); } }
		internal static Bitmap Kbd_8 { get { return Get("Kbd_8"); } }
		internal static Bitmap Kbd_9 { get { return Get("Kbd_9"); } }
		internal static Bitmap Kbd_A { get { return Get("Kbd_A"); } }
		internal static Bitmap Kbd_Asterisk { get { return Get("Kbd_Asterisk"); } }
		internal static Bitmap Kbd_B { get { return Get("Kbd_B"); } }
		internal static Bitmap Kbd_C { get { return Get("Kbd_C"); } }
		internal static Bitmap Kbd_D { get { return Get("Kbd_D"); } }
		internal static Bitmap Kbd_E { get { return Get("Kbd_E"); } }
		internal static Bitmap Kbd_F { get { return Get("Kbd_F"); } }
		internal static Bitmap Kbd_G { get { return Get("Kbd_G"); } }
		internal static Bitmap Kbd_H { get { return Get("Kbd_H"); } }
		internal static Bitmap Kbd_I { get { return Get("Kbd_I"); } }
		internal static Bitmap Kbd_J { get { return Get("Kbd_J"); } }
		internal static Bitmap Kbd_K { get { return Get("Kbd_K"); } }
		internal static Bitmap Kbd_L { get { return Get("Kbd_L"); } }
		internal static Bitmap Kbd_M { get { return Get("Kbd_M"); } }
		internal static Bitmap Kbd_Minus { get { return Get("Kbd_Minus"); } }
		internal static Bitmap Kbd_N { get { return Get("Kbd_N"); } }
		internal static Bitmap Kbd_O { get { return Get("Kbd_O"); } }
		internal static Bitmap Kbd_P { get { return Get("Kbd_P"); } }
		internal static Bitmap Kbd_Plus { get { return Get("Kbd_Plus"); } }
		internal static Bitmap Kbd_Q { get { return Get("Kbd_Q"); } }
		internal static Bitmap Kbd_R { get { return Get("Kbd_R"); } }
		internal static Bitmap Kbd_S { get { return Get("Kbd_S"); } }
		internal static Bitmap Kbd_T { get { return Get("Kbd_T"); } }
		internal static Bitmap Kbd_U { get { return Get("Kbd_U"); } }
		internal static Bitmap Kbd_V { get { return Get("Kbd_V"); } }
		internal static Bitmap Kbd_W { get { return Get("Kbd_W"); } }
		internal static Bitmap Kbd_X { get { return Get("Kbd_X"); } }
		internal static Bitmap Kbd_Y { get { return Get("Kbd_Y"); } }
		internal static Bitmap Kbd_Z { get { return Get("Kbd_Z"); } }
		internal static Bitmap KeysGroup { get { return Get("KeysGroup"); } }
		internal static Bitmap M1 { get { return Get("M1"); } }
		internal static Bitmap M10 { get { return Get("M10"); } }
		internal static Bitmap M11 { get { return Get("M11"); } }
		internal static Bitmap M12 { get { return Get("M12"); } }
		internal static Bitmap M2 { get { return Get("M2"); } }
		internal static Bitmap M3 { get { return Get("M3"); } }
		internal static Bitmap M4 { get { return Get("M4"); } }
		internal static Bitmap M5 { get { return Get("M5"); } }
		internal static Bitmap M6 { get { return Get("M6"); } }
		internal static Bitmap M7 { get { return Get("M7"); } }
		internal static Bitmap M8 { get { return Get("M8"); } }
		internal static Bitmap M9 { get { return Get("M9"); } }
		internal static Bitmap Mario { get { return Get("Mario"); } }
		internal static Bitmap Mars { get { return Get("Mars"); } }
		internal static Bitmap Mercury { get { return Get("Mercury"); } }
		internal static Bitmap MonthsBig { get { return Get("MonthsBig"); } }
		internal static Bitmap MonthSmall { get { return Get("MonthSmall"); } }
		internal static Bitmap MonthsSmall { get { return Get("MonthsSmall"); } }
		internal static Bitmap Neptune { get { return Get("Neptune"); } }
		internal static Bitmap Office2013Azure32x32 { get { return Get("Office2013Azure32x32"); } }
		internal static Bitmap Office2013Green32x32 { get { return Get("Office2013Green32x32"); } }
		internal static Bitmap Office2013Orange32x32 { get { return Get("Office2013Orange32x32"); } }
		internal static Bitmap Office2013Red32x32 { get { return Get("Office2013Red32x32"); } }
		internal static Bitmap office_2007_black_32 { get { return Get("office_2007_black_32"); } }
		internal static Bitmap office_2007_blue_32 { get { return Get("office_2007_blue_32"); } }
		internal static Bitmap office_2007_silver_32 { get { return Get("office_2007_silver_32"); } }
		internal static Bitmap Overview { get { return Get("Overview"); } }
		internal static Bitmap Pad { get { return Get("Pad"); } }
		internal static Bitmap Properties { get { return Get("Properties"); } }
		internal static Bitmap PropertiesSmall { get { return Get("PropertiesSmall"); } }
		internal static Bitmap Saturn { get { return Get("Saturn"); } }
		internal static Bitmap Silver32x32 { get { return Get("Silver32x32"); } }
		internal static Bitmap SpaceCaption { get { return Get("SpaceCaption"); } }
		internal static Bitmap SpaceExpandButtonCollapsed { get { return Get("SpaceExpandButtonCollapsed"); } }
		internal static Bitmap SpaceExpandButtonExpanded { get { return Get("SpaceExpandButtonExpanded"); } }
		internal static Bitmap SpaceGroupHeaderHovered { get { return Get("SpaceGroupHeaderHovered"); } }
		internal static Bitmap SpaceGroupHeaderNormal { get { return Get("SpaceGroupHeaderNormal"); } }
		internal static Bitmap SpaceItemHovered { get { return Get("SpaceItemHovered"); } }
		internal static Bitmap SpaceItemSelected { get { return Get("SpaceItemSelected"); } }
		internal static Bitmap SpaceLabel { get { return Get("SpaceLabel"); } }
		internal static Bitmap SpaceNavigationBarBackground { get { return Get("SpaceNavigationBarBackground"); } }
		internal static Bitmap SpaceScrollBar { get { return Get("SpaceScrollBar"); } }
		internal static Bitmap SpaceScrollBarButton { get { return Get("SpaceScrollBarButton"); } }
		internal static Bitmap SpaceScrollBarButtonHovered { get { return Get("SpaceScrollBarButtonHovered"); } }
		internal static Bitmap StarLarge { get { return Get("StarLarge"); } }
		internal static Bitmap StarSmall { get { return Get("StarSmall"); } }
		internal static Bitmap system7_32 { get { return Get("system7_32"); } }
		internal static Bitmap system_32 { get { return Get("system_32"); } }
		internal static Bitmap Todd { get { return Get("Todd"); } }
		internal static Bitmap Toolbox { get { return Get("Toolbox"); } }
		internal static Bitmap ToolboxSmall { get { return Get("ToolboxSmall"); } }
		internal static Bitmap TV { get { return Get("TV"); } }
		internal static Bitmap Uranus { get { return Get("Uranus"); } }
		internal static Bitmap Venus { get { return Get("Venus"); } }
	}
}
