/*
 * Configures the Themes and Page Setup ribbon drop-downs and their popup menu items.
 */
namespace Elegant.Ui.Samples.RibbonUISample
{
	using System.Drawing;
	using System.Resources;
	using System.Windows.Forms;
	using Elegant.Ui.Samples.RibbonUISample.Properties;

	public partial class MainForm : Form
	{
        /// <summary>
        /// Only assigns properties, so every control it references must already be constructed.
        /// </summary>
        private void InitializeComponentPart14()
        {
            this.Item3OfThemesButton.Location = new System.Drawing.Point(2, 44);
            this.Item3OfThemesButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item3OfThemesButton.Name = "Item3OfThemesButton";
            this.Item3OfThemesButton.Size = new System.Drawing.Size(88, 21);
            this.Item3OfThemesButton.TabIndex = 5;
            this.Item3OfThemesButton.Text = "Item 3";
            this.ColorsDropDown.CommandName = "Colors";
            this.ColorsDropDown.Id = "d2ed5f63-7dbd-4a19-a9b3-6b61df529c38";
            this.ColorsDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.ColorsDropDown.KeyTip = "TC";
            this.ThemesGroup.SetLayoutGroupName(this.ColorsDropDown, "Themes");
            this.ColorsDropDown.Location = new System.Drawing.Point(50, 2);
            this.ColorsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ColorsDropDown.Name = "ColorsDropDown";
            this.ColorsDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.ColorsDropDown.Popup = this.popupMenu58;
            this.ColorsDropDown.ScreenTip.Caption = "Theme Colors";
            this.ColorsDropDown.ScreenTip.Text = "Current: Standard\r\n\r\nChange the colors for the current theme.";
            this.ColorsDropDown.Size = new System.Drawing.Size(46, 0);
            this.ColorsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThemeColors_Small)});
            this.ColorsDropDown.TabIndex = 1;
            this.ColorsDropDown.Text = "Colors";
            this.popupMenu58.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfColorsButton,
            this.Item2OfColorsButton,
            this.Item3OfColorsButton});
            this.popupMenu58.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu58.Size = new System.Drawing.Size(100, 100);
            this.Item1OfColorsButton.Id = "5811e8fb-6617-473d-be27-5ed9fab42e9b";
            this.Item1OfColorsButton.KeyTip = "1";
            this.Item1OfColorsButton.Location = new System.Drawing.Point(2, 2);
            this.Item1OfColorsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item1OfColorsButton.Name = "Item1OfColorsButton";
            this.Item1OfColorsButton.Size = new System.Drawing.Size(88, 21);
            this.Item1OfColorsButton.TabIndex = 3;
            this.Item1OfColorsButton.Text = "Item 1";
            this.Item2OfColorsButton.Id = "30332368-e7a2-4b05-b620-db48c3a5110a";
            this.Item2OfColorsButton.KeyTip = "2";
            this.Item2OfColorsButton.Location = new System.Drawing.Point(2, 23);
            this.Item2OfColorsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item2OfColorsButton.Name = "Item2OfColorsButton";
            this.Item2OfColorsButton.Size = new System.Drawing.Size(88, 21);
            this.Item2OfColorsButton.TabIndex = 4;
            this.Item2OfColorsButton.Text = "Item 2";
            this.Item3OfColorsButton.Id = "a69bc13d-a62c-4db4-bcc1-247785685e8f";
            this.Item3OfColorsButton.KeyTip = "3";
            this.Item3OfColorsButton.Location = new System.Drawing.Point(2, 44);
            this.Item3OfColorsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item3OfColorsButton.Name = "Item3OfColorsButton";
            this.Item3OfColorsButton.Size = new System.Drawing.Size(88, 21);
            this.Item3OfColorsButton.TabIndex = 5;
            this.Item3OfColorsButton.Text = "Item 3";


            this.FontsDropDown.CommandName = "Fonts";
            this.FontsDropDown.Id = "94850710-6b95-4b0e-9d07-fbb57d970c92";
            this.FontsDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.FontsDropDown.KeyTip = "TF";
            this.ThemesGroup.SetLayoutGroupName(this.FontsDropDown, "Themes");
            this.FontsDropDown.Location = new System.Drawing.Point(98, 2);
            this.FontsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.FontsDropDown.Name = "FontsDropDown";
            this.FontsDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.FontsDropDown.Popup = this.popupMenu60;
            this.FontsDropDown.ScreenTip.Caption = "Theme Fonts";
            this.FontsDropDown.ScreenTip.Text = "Current: Standard\r\n\r\nChange the fonts for the current theme.";
            this.FontsDropDown.Size = new System.Drawing.Size(43, 0);
            this.FontsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThemeFonts_Small)});
            this.FontsDropDown.TabIndex = 2;
            this.FontsDropDown.Text = "Fonts";
            this.popupMenu60.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfFontsButton,
            this.Item2OfFontsButton,
            this.Item3OfFontsButton});
            this.popupMenu60.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu60.Size = new System.Drawing.Size(100, 100);
            this.Item1OfFontsButton.Id = "7562264d-7f31-4844-adde-9ff8e2771f76";
            this.Item1OfFontsButton.KeyTip = "1";
            this.Item1OfFontsButton.Location = new System.Drawing.Point(2, 2);
            this.Item1OfFontsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item1OfFontsButton.Name = "Item1OfFontsButton";
            this.Item1OfFontsButton.Size = new System.Drawing.Size(88, 21);
            this.Item1OfFontsButton.TabIndex = 3;
            this.Item1OfFontsButton.Text = "Item 1";
            this.Item2OfFontsButton.Id = "e1f30f16-e66b-4e95-ab31-986aa3e5f76a";
            this.Item2OfFontsButton.KeyTip = "2";
            this.Item2OfFontsButton.Location = new System.Drawing.Point(2, 23);
            this.Item2OfFontsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item2OfFontsButton.Name = "Item2OfFontsButton";
            this.Item2OfFontsButton.Size = new System.Drawing.Size(88, 21);
            this.Item2OfFontsButton.TabIndex = 4;
            this.Item2OfFontsButton.Text = "Item 2";
            this.Item3OfFontsButton.Id = "73d6be9a-1750-4d5d-84b7-d5cd7664233a";
            this.Item3OfFontsButton.KeyTip = "3";
            this.Item3OfFontsButton.Location = new System.Drawing.Point(2, 44);
            this.Item3OfFontsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item3OfFontsButton.Name = "Item3OfFontsButton";
            this.Item3OfFontsButton.Size = new System.Drawing.Size(88, 21);
            this.Item3OfFontsButton.TabIndex = 5;
            this.Item3OfFontsButton.Text = "Item 3";


            this.EffectsDropDown.CommandName = "Effects";
            this.EffectsDropDown.Id = "3a7e51c9-7197-44c6-b5a4-b256c8a52146";
            this.EffectsDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.EffectsDropDown.KeyTip = "TE";
            this.ThemesGroup.SetLayoutGroupName(this.EffectsDropDown, "Themes");
            this.EffectsDropDown.Location = new System.Drawing.Point(143, 2);
            this.EffectsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.EffectsDropDown.Name = "EffectsDropDown";
            this.EffectsDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.EffectsDropDown.Popup = this.popupMenu59;
            this.EffectsDropDown.ScreenTip.Caption = "Theme Effects";
            this.EffectsDropDown.ScreenTip.Text = "Current: Standard\r\n\r\nChange the effects for the current theme.";
            this.EffectsDropDown.Size = new System.Drawing.Size(50, 0);
            this.EffectsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThemeEffects_Small)});
            this.EffectsDropDown.TabIndex = 3;
            this.EffectsDropDown.Text = "Effects";
            this.popupMenu59.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfEffectsButton,
            this.Item2OfEffectsButton,
            this.Item3OfEffectsButton});
            this.popupMenu59.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu59.Size = new System.Drawing.Size(100, 100);
            this.Item1OfEffectsButton.Id = "84a7de13-16fc-4846-8f56-f407b0a049ad";
            this.Item1OfEffectsButton.KeyTip = "1";
            this.Item1OfEffectsButton.Location = new System.Drawing.Point(2, 2);
            this.Item1OfEffectsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item1OfEffectsButton.Name = "Item1OfEffectsButton";
            this.Item1OfEffectsButton.Size = new System.Drawing.Size(88, 21);
            this.Item1OfEffectsButton.TabIndex = 3;
            this.Item1OfEffectsButton.Text = "Item 1";
            this.Item2OfEffectsButton.Id = "6634128d-7146-4073-b04a-cd3a1376e320";
            this.Item2OfEffectsButton.KeyTip = "2";
            this.Item2OfEffectsButton.Location = new System.Drawing.Point(2, 23);
            this.Item2OfEffectsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item2OfEffectsButton.Name = "Item2OfEffectsButton";
            this.Item2OfEffectsButton.Size = new System.Drawing.Size(88, 21);
            this.Item2OfEffectsButton.TabIndex = 4;
            this.Item2OfEffectsButton.Text = "Item 2";
            this.Item3OfEffectsButton.Id = "1c9337fd-5be6-4a30-85ab-aec8c4d9aa81";
            this.Item3OfEffectsButton.KeyTip = "3";
            this.Item3OfEffectsButton.Location = new System.Drawing.Point(2, 44);
            this.Item3OfEffectsButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item3OfEffectsButton.Name = "Item3OfEffectsButton";
            this.Item3OfEffectsButton.Size = new System.Drawing.Size(88, 21);
            this.Item3OfEffectsButton.TabIndex = 5;
            this.Item3OfEffectsButton.Text = "Item 3";


            this.PageSetupGroup.Controls.Add(this.MarginsDropDown);
            this.PageSetupGroup.Controls.Add(this.OrientationDropDown);
            this.PageSetupGroup.Controls.Add(this.SizeDropDown);
            this.PageSetupGroup.Controls.Add(this.ColumnsDropDown);
            this.PageSetupGroup.Controls.Add(this.BreaksDropDown);
            this.PageSetupGroup.Controls.Add(this.LineNumbersDropDown);
            this.PageSetupGroup.Controls.Add(this.HyphenationDropDown);
            this.PageSetupGroup.DialogLauncherButtonKeyTip = "SP";
            this.PageSetupGroup.DialogLauncherButtonScreenTip.Caption = "Page Setup";
            this.PageSetupGroup.DialogLauncherButtonScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PageSetup_ScreenTip;
            this.PageSetupGroup.DialogLauncherButtonScreenTip.Text = "Show the Page Setup dialog box.";
            this.PageSetupGroup.Id = "f9c82f84-a8d9-4e6e-9f2f-ed2b83ea302d";
            this.PageSetupGroup.KeyTip = "ZS";
            this.PageSetupGroup.Location = new System.Drawing.Point(127, 3);
            this.PageSetupGroup.Name = "PageSetupGroup";
            this.PageSetupGroup.Size = new System.Drawing.Size(227, 0);
            this.PageSetupGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Size_Small)});
            this.PageSetupGroup.TabIndex = 1;
            this.PageSetupGroup.Text = "Page Setup";
            this.MarginsDropDown.CommandName = "Margins";
            this.MarginsDropDown.Id = "4056907b-6c3e-4cc4-8953-9f7b797cb535";
            this.MarginsDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
            this.MarginsDropDown.KeyTip = "M";
            this.MarginsDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Margins_Large)});
            this.MarginsDropDown.Location = new System.Drawing.Point(4, 2);
            this.MarginsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.MarginsDropDown.Name = "MarginsDropDown";
            this.MarginsDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.MarginsDropDown.Popup = this.popupMenu56;
            this.MarginsDropDown.ScreenTip.Caption = "Margins";
            this.MarginsDropDown.ScreenTip.Text = "Select the margin sizes for the entire document or the current section.";
            this.MarginsDropDown.Size = new System.Drawing.Size(43, 0);
            this.MarginsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Margins_Small)});
            this.MarginsDropDown.TabIndex = 0;
            this.MarginsDropDown.Text = "Margins";
            this.popupMenu56.Items.AddRange(new System.Windows.Forms.Control[] {
            this.NormalToggleButton,
            this.NarrowToggleButton,
            this.ModerateToggleButton,
            this.WideToggleButton,
            this.MirroredToggleButton});
            this.popupMenu56.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu56.Size = new System.Drawing.Size(100, 100);
            this.NormalToggleButton.CommandName = "NormalOfMargins";
            this.NormalToggleButton.DescriptionText = "Top: 2 cm   Bottom: 2 cm          Left: 3 cm   Right: 1,4 cm";
            this.NormalToggleButton.Id = "a44d1959-f5b9-43ae-aa4c-9fc7540a4ed2";
            this.NormalToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Normal_Large)});
            this.NormalToggleButton.Location = new System.Drawing.Point(2, 2);
            this.NormalToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.NormalToggleButton.Name = "NormalToggleButton";
            this.NormalToggleButton.Size = new System.Drawing.Size(254, 56);
            this.NormalToggleButton.TabIndex = 3;
            this.NormalToggleButton.Text = "Normal";
            this.NarrowToggleButton.CommandName = "NarrowOfMargins";
            this.NarrowToggleButton.DescriptionText = "Top:  1,27 cm    Bottom: 1,27 cm Left: 1,27 cm     Right: 1,27 cm";
            this.NarrowToggleButton.Id = "e699c85a-0448-4584-b405-c8b025f8df00";
            this.NarrowToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Narrow_Large)});
            this.NarrowToggleButton.Location = new System.Drawing.Point(2, 58);
            this.NarrowToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.NarrowToggleButton.Name = "NarrowToggleButton";
            this.NarrowToggleButton.Size = new System.Drawing.Size(254, 56);
            this.NarrowToggleButton.TabIndex = 4;
            this.NarrowToggleButton.Text = "Narrow";
            this.ModerateToggleButton.CommandName = "ModerateOfMargins";
            this.ModerateToggleButton.DescriptionText = "Top:  2,54 cm    Bottom: 2,54 cm Left: 1,91 cm     Right: 1,19 cm";
            this.ModerateToggleButton.Id = "41e140bc-2d98-4b34-9af4-4b21182f4bb4";
            this.ModerateToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Moderate_Large)});
            this.ModerateToggleButton.Location = new System.Drawing.Point(2, 114);
            this.ModerateToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.ModerateToggleButton.Name = "ModerateToggleButton";
            this.ModerateToggleButton.Size = new System.Drawing.Size(254, 56);
            this.ModerateToggleButton.TabIndex = 5;
            this.ModerateToggleButton.Text = "Moderate";
            this.WideToggleButton.CommandName = "WideOfMargins";
            this.WideToggleButton.DescriptionText = "Top:  2,54 cm    Bottom: 2,54 cm Left: 5,08 cm     Right: 5,08 cm";
            this.WideToggleButton.Id = "5f4cbdb2-9b69-480b-9180-97c1fe2790b1";
            this.WideToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Wide_Large)});
            this.WideToggleButton.Location = new System.Drawing.Point(2, 170);
            this.WideToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.WideToggleButton.Name = "WideToggleButton";
            this.WideToggleButton.Size = new System.Drawing.Size(254, 56);
            this.WideToggleButton.TabIndex = 6;
            this.WideToggleButton.Text = "Wide";
            this.MirroredToggleButton.CommandName = "MirroredOfMargins";
            this.MirroredToggleButton.DescriptionText = "Top:     2,54 cm  Bottom: 2,54 cm Inside: 3,18 cm  Outside: 2,54 cm";
            this.MirroredToggleButton.Id = "8359bdfd-a393-4153-802c-71b008c323c1";
            this.MirroredToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Mirrored_Large)});
            this.MirroredToggleButton.Location = new System.Drawing.Point(2, 226);
            this.MirroredToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.MirroredToggleButton.Name = "MirroredToggleButton";
            this.MirroredToggleButton.Size = new System.Drawing.Size(254, 56);
            this.MirroredToggleButton.TabIndex = 7;
            this.MirroredToggleButton.Text = "Mirrored";
            this.OrientationDropDown.CommandName = "Orientation";
            this.OrientationDropDown.Id = "dc59f813-949d-4b04-92fa-6849326ea5a5";
            this.OrientationDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText");
            this.OrientationDropDown.KeyTip = "O";
            this.OrientationDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Orientation_Large)});
            this.PageSetupGroup.SetLayoutGroupName(this.OrientationDropDown, "Page Setup 2");
            this.OrientationDropDown.Location = new System.Drawing.Point(49, 2);
            this.OrientationDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.OrientationDropDown.Name = "OrientationDropDown";
            this.OrientationDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.OrientationDropDown.Popup = this.popupMenu55;
            this.OrientationDropDown.ScreenTip.Caption = "Page Orientation";
            this.OrientationDropDown.ScreenTip.Text = "Switch the pages between portrait and landscape layouts.";
            this.OrientationDropDown.Size = new System.Drawing.Size(68, 0);
            this.OrientationDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Orientation_Small)});
            this.OrientationDropDown.TabIndex = 1;
            this.OrientationDropDown.Text = "Orientation";
            this.popupMenu55.Items.AddRange(new System.Windows.Forms.Control[] {
            this.PortraitToggleButton,
            this.LandscapeToggleButton});
            this.popupMenu55.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu55.Size = new System.Drawing.Size(100, 100);
            this.PortraitToggleButton.CommandName = "PortraitOfOrientation";
            this.PortraitToggleButton.Id = "c3f550fe-96b9-4f17-90ca-8bf0a68eb0e9";
            this.PortraitToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Portrait_Large)});
            this.PortraitToggleButton.Location = new System.Drawing.Point(2, 2);
            this.PortraitToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PortraitToggleButton.Name = "PortraitToggleButton";
            this.PortraitToggleButton.Size = new System.Drawing.Size(127, 38);
            this.PortraitToggleButton.TabIndex = 3;
            this.PortraitToggleButton.Text = "Portrait";
            this.LandscapeToggleButton.CommandName = "LandscapeOfOrientation";
            this.LandscapeToggleButton.Id = "58d115fd-2820-4aaa-954a-2357d8527bab";
            this.LandscapeToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Landscape_Large)});
            this.LandscapeToggleButton.Location = new System.Drawing.Point(2, 40);
            this.LandscapeToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.LandscapeToggleButton.Name = "LandscapeToggleButton";
            this.LandscapeToggleButton.Size = new System.Drawing.Size(127, 38);
            this.LandscapeToggleButton.TabIndex = 4;
            this.LandscapeToggleButton.Text = "Landscape";
            this.SizeDropDown.CommandName = "Size";
            this.SizeDropDown.Id = "45f88ea5-a960-4c8f-97a8-ba0b35139d74";
            this.SizeDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
            this.SizeDropDown.KeyTip = "SZ";
            this.SizeDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Size_Large)});
            this.PageSetupGroup.SetLayoutGroupName(this.SizeDropDown, "Page Setup 2");
            this.SizeDropDown.Location = new System.Drawing.Point(119, 2);
            this.SizeDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.SizeDropDown.Name = "SizeDropDown";
            this.SizeDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.SizeDropDown.Popup = this.popupMenu54;
            this.SizeDropDown.ScreenTip.Caption = "Page Size";
            this.SizeDropDown.ScreenTip.Text = "Choose a paper size for the current section.\r\n\r\nTo apply a specific paper size t" +
                "o all sections in the document, click More Paper Sizes.";
            this.SizeDropDown.Size = new System.Drawing.Size(37, 0);
            this.SizeDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Size_Small)});
            this.SizeDropDown.TabIndex = 2;
            this.SizeDropDown.Text = "Size";
            this.popupMenu54.Items.AddRange(new System.Windows.Forms.Control[] {
            this.LetterToggleButton,
            this.LegalToggleButton,
            this.ExecutiveToggleButton,
            this.A4ToggleButton,
            this.A5ToggleButton,
            this.Cover10ToggleButton,
            this.CoverDLToggleButton,
            this.CoverC5ToggleButton,
            this.CoverMonarchToggleButton});
            this.popupMenu54.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu54.Size = new System.Drawing.Size(100, 100);
            this.LetterToggleButton.AccessibleDescription = "";
            this.LetterToggleButton.CommandName = "LetterOfSize";
            this.LetterToggleButton.DescriptionText = "21,59 cm * 27,94 cm";
            this.LetterToggleButton.Id = "7e2500a9-8ac5-46de-99bd-2f4c68ec2bbf";
            this.LetterToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Letter_Large)});
            this.LetterToggleButton.Location = new System.Drawing.Point(2, 2);
            this.LetterToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.LetterToggleButton.Name = "LetterToggleButton";
            this.LetterToggleButton.Size = new System.Drawing.Size(177, 49);
            this.LetterToggleButton.TabIndex = 3;
            this.LetterToggleButton.Text = "Letter";
            this.LegalToggleButton.CommandName = "LegalOfSize";
            this.LegalToggleButton.DescriptionText = "21,59 cm * 35,56 cm";
            this.LegalToggleButton.Id = "11ed7576-c0d9-4686-956d-1b5a80ba6388";
            this.LegalToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Legal_Large)});
            this.LegalToggleButton.Location = new System.Drawing.Point(2, 51);
            this.LegalToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.LegalToggleButton.Name = "LegalToggleButton";
            this.LegalToggleButton.Size = new System.Drawing.Size(177, 49);
            this.LegalToggleButton.TabIndex = 4;
            this.LegalToggleButton.Text = "Legal";
            this.ExecutiveToggleButton.CommandName = "ExecutiveOfSize";
            this.ExecutiveToggleButton.DescriptionText = "18,41 cm * 26.67 cm";
            this.ExecutiveToggleButton.Id = "8c13f96d-3b4b-499c-a672-abc811c49432";
            this.ExecutiveToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Executive_Large)});
            this.ExecutiveToggleButton.Location = new System.Drawing.Point(2, 100);
            this.ExecutiveToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.ExecutiveToggleButton.Name = "ExecutiveToggleButton";
            this.ExecutiveToggleButton.Size = new System.Drawing.Size(177, 49);
            this.ExecutiveToggleButton.TabIndex = 5;
            this.ExecutiveToggleButton.Text = "Executive";
            this.A4ToggleButton.CommandName = "A4OfSize";
            this.A4ToggleButton.DescriptionText = "21 cm * 29,7 cm";
            this.A4ToggleButton.Id = "6a14bcd2-85cf-4fbe-ba01-bb6ce9c5d460";
            this.A4ToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.A4_Large)});
            this.A4ToggleButton.Location = new System.Drawing.Point(2, 149);
            this.A4ToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.A4ToggleButton.Name = "A4ToggleButton";
            this.A4ToggleButton.Size = new System.Drawing.Size(177, 49);
            this.A4ToggleButton.TabIndex = 6;
            this.A4ToggleButton.Text = "A4";
            this.A5ToggleButton.CommandName = "A5OfSize";
            this.A5ToggleButton.DescriptionText = "14,8 cm * 21 cm";
            this.A5ToggleButton.Id = "663c04c7-cbb9-4c23-b994-a6b5d64deb98";
            this.A5ToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.A5_Large)});
            this.A5ToggleButton.Location = new System.Drawing.Point(2, 198);
            this.A5ToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.A5ToggleButton.Name = "A5ToggleButton";
            this.A5ToggleButton.Size = new System.Drawing.Size(177, 49);
            this.A5ToggleButton.TabIndex = 7;
            this.A5ToggleButton.Text = "A5";
            this.Cover10ToggleButton.CommandName = "Cover10OfSize";
            this.Cover10ToggleButton.DescriptionText = "10,48 cm * 24,13 cm";
            this.Cover10ToggleButton.Id = "ecc837fe-2084-486a-be8c-cf2d5d7e5413";
            this.Cover10ToggleButton.Location = new System.Drawing.Point(2, 247);
            this.Cover10ToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.Cover10ToggleButton.Name = "Cover10ToggleButton";
            this.Cover10ToggleButton.Size = new System.Drawing.Size(177, 49);
            this.Cover10ToggleButton.TabIndex = 8;
            this.Cover10ToggleButton.Text = "Envelope #10";
            this.CoverDLToggleButton.CommandName = "CoverDLOfSize";
            this.CoverDLToggleButton.DescriptionText = "11 cm * 22 cm";
            this.CoverDLToggleButton.Id = "d2f40962-1479-464c-b330-35cfb5ecb5e1";
            this.CoverDLToggleButton.Location = new System.Drawing.Point(2, 296);
            this.CoverDLToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.CoverDLToggleButton.Name = "CoverDLToggleButton";
            this.CoverDLToggleButton.Size = new System.Drawing.Size(177, 49);
            this.CoverDLToggleButton.TabIndex = 9;
            this.CoverDLToggleButton.Text = "Envelope DL";
            this.CoverC5ToggleButton.CommandName = "CoverC5OfSize";
            this.CoverC5ToggleButton.DescriptionText = "16,2 cm * 22,9 cm";
            this.CoverC5ToggleButton.Id = "65751dbd-1543-4086-8a66-5011a9177d68";
            this.CoverC5ToggleButton.Location = new System.Drawing.Point(2, 345);
            this.CoverC5ToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.CoverC5ToggleButton.Name = "CoverC5ToggleButton";
            this.CoverC5ToggleButton.Size = new System.Drawing.Size(177, 49);
            this.CoverC5ToggleButton.TabIndex = 10;
            this.CoverC5ToggleButton.Text = "Envelope C5";
            this.CoverMonarchToggleButton.CommandName = "CoverMonarchOfSize";
            this.CoverMonarchToggleButton.DescriptionText = "9,84 cm * 19,05 cm";
            this.CoverMonarchToggleButton.Id = "f5311bb8-9458-448b-8695-a0e319e16653";
            this.CoverMonarchToggleButton.Location = new System.Drawing.Point(2, 394);
            this.CoverMonarchToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.CoverMonarchToggleButton.Name = "CoverMonarchToggleButton";
            this.CoverMonarchToggleButton.Size = new System.Drawing.Size(177, 49);
            this.CoverMonarchToggleButton.TabIndex = 11;
            this.CoverMonarchToggleButton.Text = "Envelope Monarch";
            this.ColumnsDropDown.CommandName = "Columns";
            this.ColumnsDropDown.Id = "7ec41d95-d47b-4edc-8aa3-64b0edded869";
            this.ColumnsDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
            this.ColumnsDropDown.KeyTip = "J";
            this.ColumnsDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Columns_Large)});
            this.PageSetupGroup.SetLayoutGroupName(this.ColumnsDropDown, "Page Setup 2");
            this.ColumnsDropDown.Location = new System.Drawing.Point(158, 2);
            this.ColumnsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ColumnsDropDown.Name = "ColumnsDropDown";
            this.ColumnsDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.ColumnsDropDown.Popup = this.popupMenu53;
            this.ColumnsDropDown.ScreenTip.Caption = "Columns";
            this.ColumnsDropDown.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Columns_ScreenTip;
            this.ColumnsDropDown.ScreenTip.Text = "Split text into two or more columns.";
            this.ColumnsDropDown.Size = new System.Drawing.Size(57, 0);
            this.ColumnsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Columns_Small)});
            this.ColumnsDropDown.TabIndex = 3;
            this.ColumnsDropDown.Text = "Columns";
            this.popupMenu53.Items.AddRange(new System.Windows.Forms.Control[] {
            this.OneToggleButton,
            this.TwoToggleButton,
            this.ThreeToggleButton,
            this.LeftToggleButton,
            this.RightToggleButton});
            this.popupMenu53.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu53.Size = new System.Drawing.Size(100, 100);
            this.OneToggleButton.CommandName = "OneOfColumns";
            this.OneToggleButton.Id = "4bb0f8ca-50ef-4e85-b351-6f90eb234d05";
            this.OneToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.One_Large)});
            this.OneToggleButton.Location = new System.Drawing.Point(2, 2);
            this.OneToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.OneToggleButton.Name = "OneToggleButton";
            this.OneToggleButton.Size = new System.Drawing.Size(102, 38);
            this.OneToggleButton.TabIndex = 3;
            this.OneToggleButton.Text = "One";
            this.TwoToggleButton.CommandName = "TwoOfColumns";
            this.TwoToggleButton.Id = "29b42aaa-e320-4091-94bd-ef78a8cca409";
            this.TwoToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Two_Large)});
            this.TwoToggleButton.Location = new System.Drawing.Point(2, 40);
            this.TwoToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.TwoToggleButton.Name = "TwoToggleButton";
            this.TwoToggleButton.Size = new System.Drawing.Size(102, 38);
            this.TwoToggleButton.TabIndex = 4;
            this.TwoToggleButton.Text = "Two";
            this.ThreeToggleButton.CommandName = "ThreeOfColumns";
            this.ThreeToggleButton.Id = "a7f1dd9b-d20f-4ca9-9361-e250caaf468a";
            this.ThreeToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Three_Large)});
            this.ThreeToggleButton.Location = new System.Drawing.Point(2, 78);
            this.ThreeToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.ThreeToggleButton.Name = "ThreeToggleButton";
            this.ThreeToggleButton.Size = new System.Drawing.Size(102, 38);
            this.ThreeToggleButton.TabIndex = 5;
            this.ThreeToggleButton.Text = "Three";
            this.LeftToggleButton.CommandName = "LeftOfColumns";
            this.LeftToggleButton.Id = "761f8ed6-4ffd-47b5-be68-551b233e9441";
            this.LeftToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Left_Large)});
            this.LeftToggleButton.Location = new System.Drawing.Point(2, 116);
            this.LeftToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.LeftToggleButton.Name = "LeftToggleButton";
            this.LeftToggleButton.Size = new System.Drawing.Size(102, 38);
            this.LeftToggleButton.TabIndex = 6;
            this.LeftToggleButton.Text = "Left";
            this.RightToggleButton.CommandName = "RightOfColumns";
            this.RightToggleButton.Id = "2232a280-b983-41a6-960c-80a9fb25006e";
            this.RightToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Right_Large)});
            this.RightToggleButton.Location = new System.Drawing.Point(2, 154);
            this.RightToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.RightToggleButton.Name = "RightToggleButton";
            this.RightToggleButton.Size = new System.Drawing.Size(102, 38);
            this.RightToggleButton.TabIndex = 7;
            this.RightToggleButton.Text = "Right";
            this.BreaksDropDown.CommandName = "Breaks";
            this.BreaksDropDown.Id = "642b125a-8638-4a86-8f1b-0ff7ca71861c";
            this.BreaksDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.BreaksDropDown.KeyTip = "B";
            this.PageSetupGroup.SetLayoutGroupName(this.BreaksDropDown, "Page Setup 1");
            this.BreaksDropDown.Location = new System.Drawing.Point(217, 2);
            this.BreaksDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.BreaksDropDown.Name = "BreaksDropDown";
            this.BreaksDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.BreaksDropDown.Popup = this.popupMenu41;
            this.BreaksDropDown.ScreenTip.Caption = "Insert Page and Section Breaks";
            this.BreaksDropDown.ScreenTip.Text = "Add page, section, or column breaks to the document.";
            this.BreaksDropDown.Size = new System.Drawing.Size(50, 0);
            this.BreaksDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Breaks_Small)});
            this.BreaksDropDown.TabIndex = 4;
            this.BreaksDropDown.Text = "Breaks";
            this.popupMenu41.Items.AddRange(new System.Windows.Forms.Control[] {
            this.PageBreaksSeparator,
            this.PageButton,
            this.ColumnButton,
            this.TextWrappingButton,
            this.SectionBreaksSeparator,
            this.NextPageButton,
            this.ContinuousButton,
            this.EvenPageButton,
            this.OddPageButton});
            this.popupMenu41.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu41.Size = new System.Drawing.Size(100, 100);
            this.PageBreaksSeparator.Id = "d6e430d5-8920-47df-9903-7a7f62316361";
            this.PageBreaksSeparator.Location = new System.Drawing.Point(2, 2);
            this.PageBreaksSeparator.Margin = new System.Windows.Forms.Padding(0);
            this.PageBreaksSeparator.Name = "PageBreaksSeparator";
            this.PageBreaksSeparator.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.PageBreaksSeparator.Size = new System.Drawing.Size(290, 25);
            this.PageBreaksSeparator.TabIndex = 3;
            this.PageBreaksSeparator.Text = "Page Breaks";
            this.PageButton.CommandName = "PageOfBreaks";
            this.PageButton.DescriptionText = "Mark the point at which one page ends and the next page begins.";
            this.PageButton.Id = "f415be4f-effa-428c-b3b8-288fa49ad33f";
            this.PageButton.KeyTip = "P";
            this.PageButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Page_Large)});
            this.PageButton.Location = new System.Drawing.Point(2, 27);
            this.PageButton.Margin = new System.Windows.Forms.Padding(0);
            this.PageButton.Name = "PageButton";
            this.PageButton.Size = new System.Drawing.Size(290, 56);
            this.PageButton.TabIndex = 4;
            this.PageButton.Text = "&Page";
            this.ColumnButton.CommandName = "ColumnOfBreaks";
            this.ColumnButton.DescriptionText = "Indicate that the text following the column break will begin in the next column.";
            this.ColumnButton.Id = "60c7e424-bf6f-4f5c-aed3-6e27639c1053";
            this.ColumnButton.KeyTip = "C";
            this.ColumnButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Column_Large)});
            this.ColumnButton.Location = new System.Drawing.Point(2, 83);
            this.ColumnButton.Margin = new System.Windows.Forms.Padding(0);
            this.ColumnButton.Name = "ColumnButton";
            this.ColumnButton.Size = new System.Drawing.Size(290, 56);
            this.ColumnButton.TabIndex = 5;
            this.ColumnButton.Text = "&Column";
            this.TextWrappingButton.CommandName = "TextWrappingOfBreaks";
            this.TextWrappingButton.DescriptionText = "Separate text around objects on web pages, such as caption text from body text.";
            this.TextWrappingButton.Id = "34bc88b2-f418-407e-aad1-5d4c595e03b1";
            this.TextWrappingButton.KeyTip = "T";
            this.TextWrappingButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TextWrappingOfBreaks_Large)});
            this.TextWrappingButton.Location = new System.Drawing.Point(2, 139);
            this.TextWrappingButton.Margin = new System.Windows.Forms.Padding(0);
            this.TextWrappingButton.Name = "TextWrappingButton";
            this.TextWrappingButton.Size = new System.Drawing.Size(290, 56);
            this.TextWrappingButton.TabIndex = 6;
            this.TextWrappingButton.Text = "&Text Wrapping";
            this.SectionBreaksSeparator.Id = "ac87e230-15e1-45b6-9b58-e7897469b482";
            this.SectionBreaksSeparator.Location = new System.Drawing.Point(2, 195);
            this.SectionBreaksSeparator.Margin = new System.Windows.Forms.Padding(0);
            this.SectionBreaksSeparator.Name = "SectionBreaksSeparator";
            this.SectionBreaksSeparator.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.SectionBreaksSeparator.Size = new System.Drawing.Size(290, 25);
            this.SectionBreaksSeparator.TabIndex = 7;
            this.SectionBreaksSeparator.Text = "Section Breaks";
            this.NextPageButton.CommandName = "NextPageOfBreaks";
            this.NextPageButton.DescriptionText = "Insert a section break and start the new section on the next page.";
            this.NextPageButton.Id = "a5b69e8c-e4ec-4e98-aa41-8bb8875d6751";
            this.NextPageButton.KeyTip = "N";
            this.NextPageButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NextPage_Large)});
            this.NextPageButton.Location = new System.Drawing.Point(2, 220);
            this.NextPageButton.Margin = new System.Windows.Forms.Padding(0);
            this.NextPageButton.Name = "NextPageButton";
            this.NextPageButton.Size = new System.Drawing.Size(290, 56);
            this.NextPageButton.TabIndex = 8;
            this.NextPageButton.Text = "&Next Page";
            this.ContinuousButton.CommandName = "ContinuousOfBreaks";
            this.ContinuousButton.DescriptionText = "Insert a section break and start the new section on the same page.";
            this.ContinuousButton.Id = "9c6781e0-9405-468d-8e83-ac3551d10e5d";
            this.ContinuousButton.KeyTip = "O";
            this.ContinuousButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Continuous_Large)});
            this.ContinuousButton.Location = new System.Drawing.Point(2, 276);
            this.ContinuousButton.Margin = new System.Windows.Forms.Padding(0);
            this.ContinuousButton.Name = "ContinuousButton";
            this.ContinuousButton.Size = new System.Drawing.Size(290, 56);
            this.ContinuousButton.TabIndex = 9;
            this.ContinuousButton.Text = "C&ontinuous";
            this.EvenPageButton.CommandName = "EvenPageOfBreaks";
            this.EvenPageButton.DescriptionText = "Insert a section break and start the new section on the nest even-numbered page." +
                "";
            this.EvenPageButton.Id = "f64a1dd3-8113-44d1-b093-4085614b16a9";
            this.EvenPageButton.KeyTip = "E";
            this.EvenPageButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EvenPage_Large)});
            this.EvenPageButton.Location = new System.Drawing.Point(2, 332);
            this.EvenPageButton.Margin = new System.Windows.Forms.Padding(0);
            this.EvenPageButton.Name = "EvenPageButton";
            this.EvenPageButton.Size = new System.Drawing.Size(290, 56);
            this.EvenPageButton.TabIndex = 10;
            this.EvenPageButton.Text = "&Even Page";
            this.OddPageButton.CommandName = "OddPageOfBreaks";
            this.OddPageButton.DescriptionText = "Insert s section break and start the new section on the nest odd-numbered page.";
            this.OddPageButton.Id = "ab6eff1c-35ee-4b5f-b076-6c39a2cd5462";
            this.OddPageButton.KeyTip = "D";
            this.OddPageButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OddPage_Large)});
            this.OddPageButton.Location = new System.Drawing.Point(2, 388);
            this.OddPageButton.Margin = new System.Windows.Forms.Padding(0);
            this.OddPageButton.Name = "OddPageButton";
            this.OddPageButton.Size = new System.Drawing.Size(290, 56);
            this.OddPageButton.TabIndex = 11;
            this.OddPageButton.Text = "O&dd Page";
            this.LineNumbersDropDown.CommandName = "LineNumbers";
            this.LineNumbersDropDown.Id = "d388278b-df08-468d-bb1d-0c3a272deb82";
            this.LineNumbersDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.LineNumbersDropDown.KeyTip = "LN";
            this.PageSetupGroup.SetLayoutGroupName(this.LineNumbersDropDown, "Page Setup 1");
            this.LineNumbersDropDown.Location = new System.Drawing.Point(269, 2);
            this.LineNumbersDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.LineNumbersDropDown.Name = "LineNumbersDropDown";
            this.LineNumbersDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.LineNumbersDropDown.Popup = this.popupMenu52;
            this.LineNumbersDropDown.ScreenTip.Caption = "Line Numbers";
            this.LineNumbersDropDown.ScreenTip.Text = "Add line numbers in the margin alongside of each line of the document.";
            this.LineNumbersDropDown.Size = new System.Drawing.Size(82, 0);
            this.LineNumbersDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LineNumbers_Small)});
            this.LineNumbersDropDown.TabIndex = 5;
            this.LineNumbersDropDown.Text = "Line Numbers";
            this.popupMenu52.Items.AddRange(new System.Windows.Forms.Control[] {
            this.NoneOfLineNumbersToggleButton,
            this.ContinuousToggleButton,
            this.RestartEachPageToggleButton,
            this.RestartEachSectionToggleButton,
            this.SuppressForCurrentParagraphToggleButton,
            this.LineNumberingOptionsButton});
            this.popupMenu52.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
            this.popupMenu52.Size = new System.Drawing.Size(100, 100);
            this.NoneOfLineNumbersToggleButton.CommandName = "NoneOfLineNumbers";
            this.NoneOfLineNumbersToggleButton.Id = "3dd5c329-e787-4523-bebe-7bf81b6d663f";
            this.NoneOfLineNumbersToggleButton.KeyTip = "N";
            this.NoneOfLineNumbersToggleButton.Location = new System.Drawing.Point(2, 2);
            this.NoneOfLineNumbersToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.NoneOfLineNumbersToggleButton.Name = "NoneOfLineNumbersToggleButton";
            this.NoneOfLineNumbersToggleButton.Size = new System.Drawing.Size(204, 21);
            this.NoneOfLineNumbersToggleButton.TabIndex = 3;
            this.NoneOfLineNumbersToggleButton.Text = "&None";
            this.ContinuousToggleButton.CommandName = "ContinuousOfLineNumbers";
            this.ContinuousToggleButton.Id = "7ac209ae-fa37-4301-ab91-391bb15fa3c1";
            this.ContinuousToggleButton.KeyTip = "C";
        }
    }
}
