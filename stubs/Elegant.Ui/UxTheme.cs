// Stand-in for the Elegant.Ui library (not in the repository): the Windows visual-styles (uxtheme)
// helpers. There is no uxtheme here: no theme handle opens, IsThemed is false, so the glyphs take
// their classic path and nothing reaches a Windows DLL.
using System;
using System.Drawing;
using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui
{
	/// <summary>The theme parts the glyphs draw, by the names they use; the values are Windows'.</summary>
	public enum UxThemePart
	{
		Button = 1, BP_PUSHBUTTON = 1, ButtonRadioButton = 2, BP_RADIOBUTTON = 2, BP_CHECKBOX = 3,
		CP_DROPDOWNBUTTON = 1, CP_BORDER = 4, CP_DROPDOWNBUTTONRIGHT = 6,
		MP_CHEVRON = 5, MP_DROPDOWNITEM = 2, Menu = 7, MENU_POPUPBACKGROUND = 9, MP_POPUPBACKGROUND = 9, MENU_POPUPBORDERS = 10, MP_POPUPBORDERS = 10, MP_POPUPCHECK = 11, MENU_POPUPCHECKBACKGROUND = 12, MenuPopupGutter = 13, MenuItemSelectionGlyph = 14, PopupItem = 14, MENU_POPUPSEPARATOR = 15, MENU_POPUPSUBMENU = 16, MP_POPUPSUBMENU = 16,
		PP_BAR = 1, PP_CHUNK = 3,
		SBP_ARROWBTN = 1, Thumb = 2, SBP_THUMBBTNHORZ = 2, SbVerticalThumbBaseGlyphs = 3, SBP_LOWERTRACKHORZ = 4, SBP_RIGHTTRACK = 4, ScrollRightHorizontalTrack = 4, SBP_UPPERTRACKHORZ = 5, SBP_LOWERTRACKVERT = 6, SBP_UPPERTRACKVERT = 7, GripperHorizontal = 8, SBP_GRIPPERHORZ = 8, SBP_GRIPPERVERT = 9,
		SP_GRIPPER = 3, TABP_TABITEM = 1, TP_BUTTON = 1, ToolbarButton = 1, TTP_STANDARD = 1, StandardTooltip = 1,
		WindowCaption = 1, WP_WINDOW = 1, WindowCaptionMaximized = 5, WP_FRAMELEFT = 7, WP_FRAMERIGHT = 8, WP_FRAMEBOTTOM = 9, TitleBarMinimizeButtonGlyph = 15, WP_MAXBUTTON = 17, WP_CLOSEBUTTON = 18, WP_RESTOREBUTTON = 21, WP_SMALLHELPBUTTON = 23,
	}

	/// <summary>The theme part states the glyphs draw, by the names they use; the values are Windows'.</summary>
	public enum UxThemeState
	{
		Normal = 1, Hot = 2, Hovered = 2, Pressed = 3, Disabled = 4,
		PBS_NORMAL = 1, ButtonNormal = 1, PBS_HOT = 2, PBS_PRESSED = 3, PBS_DISABLED = 4, ButtonDefaultGlyph = 5,
		CBS_UNCHECKEDNORMAL = 1, CBUncheckedHovered = 2, CBS_UNCHECKEDPRESSED = 3, CBC_UNCHECKEDDISABLED = 4, BUTTON_CHECKED = 5, BUTTON_CHECKED_HOT = 6, CBS_CHECKEDPRESSED = 7, CBC_CHECKEDDISABLED = 8, CheckBoxIndeterminatedNormalGlyph = 9, BUTTON_MIXED_HOT = 10, CBS_MIXEDPRESSED = 11, CBIndeterminatedDisabled = 12,
		RBS_UNCHECKEDNORMAL = 1, RBC_UNCHECKEDHOT = 2, RBUncheckedPressed = 3, RBC_UNCHECKEDDISABLED = 4, RBCheckedNormal = 5, RadioButtonCheckedHoveredGlyph = 6, RBCheckedPressed = 7, RBS_CHECKEDDISABLED = 8,
		CBXS_NORMAL = 1, CBXS_HOT = 2, CBXS_PRESSED = 3, CBXS_DISABLED = 4,
		ABS_UPNORMAL = 1, ABS_UPHOT = 2, VerticalScrollBarPressedPreviousButtonGlyphPressed = 3, ABS_UPDISABLED = 4, ABS_DOWNNORMAL = 5, ABS_DOWNHOT = 6, VerticalScrollBarHoveredNextButtonGlyphHot = 6, DownPressed = 7, ABS_DOWNDISABLED = 8, ABS_LEFTNORMAL = 9, ABS_LEFTHOT = 10, LEFT_HOT = 10, ABS_LEFTPRESSED = 11, ABS_LEFTDISABLED = 12, ABS_RIGHTNORMAL = 13, ABS_RIGHTHOT = 14, ABHOT_RIGHTHOT = 14, RIGHT_PRESSED = 15, ABS_RIGHTDISABLED = 16, ABS_UPHOVER = 17, VerticalScrollBarHoveredNextButtonGlyphHotXP = 18, ABS_LEFTHOVER = 19, ABS_RIGHTHOVER = 20,
		SCRBS_NORMAL = 1, VerticalScrollBarNormalThumbGlyphNormal = 1, SCRBS_HOT = 2, ThumbHot = 2, SCRBS_PRESSED = 3, SCRT_PRESSED = 3, SCRBS_DISABLED = 4, SCRT_DISABLED = 4, SCRBS_HOVER = 5, VerticalScrollBarNextHoveredTrackGlyphHover = 5,
		FS_ACTIVE = 1, AS_ACTIVE = 1, WindowCaptionNormalActive = 1, FS_INACTIVE = 2, AS_INACTIVE = 2, WindowCaptionNormalInactive = 2,
		MSM_NORMAL = 1, MSM_DISABLED = 2, MC_CHECKMARKNORMAL = 1, MC_CHECKMARKDISABLED = 2, MCB_DISABLED = 1, MenuPopupCheckBackgroundBitmap = 3, MBItemHot = 2, MenuItemSelectionGlyphChecked = 2,
		TS_NORMAL = 1, TS_HOT = 2, ToolbarButtonHot = 2, TS_DISABLED = 4, TS_CHECKED = 5, ToolbarButtonPressedChecked = 5,
		TIS_NORMAL = 1, TIB_NORMAL = 1, TIL_NORMAL = 1, TIS_HOT = 2, TIL_HOT = 2, TabGlyphTopHovered = 2, TIS_SELECTED = 3, TabGlyphLeftSelectedSelected = 3, TILS_DISABLED = 4, TIT_DISABLED = 4, TabGlyphBottomDisabled = 4, TabGlyphRightDisabled = 4,
		TTSS_NORMAL = 1, StandardTooltipNormal = 1,
	}

	/// <summary>The open theme data handles per window and theme class; none opens here.</summary>
	public static class UxThemeHandleCache
	{
		public static IntPtr GetThemeHandle(System.Windows.Forms.Control control, string themeClass)
		{
			return IntPtr.Zero;
		}

		public static IntPtr GetThemeHandle(IntPtr hwnd, string themeClass)
		{
			return IntPtr.Zero;
		}
	}

	/// <summary>Visual-styles drawing; with no theme handle there is nothing to draw.</summary>
	public static class UxThemeUtilities
	{
		public static bool IsThemed()
		{
			return UxTheme.IsThemeActive();
		}

		public static void DrawThemeBackground(IntPtr theme, Graphics g, int part, int state, Rectangle bounds)
		{
		}

		public static void DrawThemeBackground(System.Windows.Forms.Control control, IntPtr theme, Graphics g, int part, int state, Rectangle bounds, bool rtlCorrection)
		{
		}

		public static void DrawThemeBackground(IntPtr theme, IntPtr hdc, int part, int state, ref WinApi.RECT bounds, ref WinApi.RECT clip)
		{
		}

		public static Size GetThemePartSize(IntPtr theme, Graphics g, UxThemePart part, UxThemeState state)
		{
			return Size.Empty;
		}
	}
}

namespace Elegant.Ui.Externals.WindowsUxTheme
{
	/// <summary>The uxtheme.dll entry points; no visual style is ever active here.</summary>
	public static class UxTheme
	{
		public static bool IsThemeActive()
		{
			return false;
		}
	}
}
