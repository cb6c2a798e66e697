using System;
using System.Collections.Generic;

using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Samples.RibbonUISample.Properties;

using MenuButton=Elegant.Ui.MenuButton;

namespace Elegant.Ui.Samples.RibbonUISample
{
	/// <summary>
	/// This is the main form of the application. It consists of the whole application user interface.
	/// </summary>
	public partial class MainForm : System.Windows.Forms.Form
	{
		/// <summary>
		/// Initializes the state of components on the form.
		/// </summary>
		private void InitializeComponentPart6()
		{
			this.statusBarPane2.Controls.Add(this.AtIndicatorButton);
			this.statusBarPane2.Id = "a3a3f1d1-b861-4248-ab8d-12175d78f4ff";
			this.statusBarPane2.Location = new System.Drawing.Point(0, 0);
			this.statusBarPane2.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane2.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane2.Name = "statusBarPane2";
			this.statusBarPane2.Size = new System.Drawing.Size(139, 22);
			this.statusBarPane2.TabIndex = 0;
			this.PageIndicatorButton.AutoSize = true;
			this.PageIndicatorButton.Id = "ddf45214-5a70-403b-81b8-b18b3ebf1738";
			this.PageIndicatorButton.Location = new System.Drawing.Point(3, 2);
			this.PageIndicatorButton.Name = "PageIndicatorButton";
			this.PageIndicatorButton.Size = new System.Drawing.Size(65, 19);
			this.PageIndicatorButton.TabIndex = 0;
			this.PageIndicatorButton.Text = "Page 1 of 1";
			this.AtIndicatorButton.AutoSize = true;
			this.AtIndicatorButton.Id = "052d7efd-4ae5-4574-93af-dd696eb81ad6";
			this.AtIndicatorButton.Location = new System.Drawing.Point(70, 2);
			this.AtIndicatorButton.Name = "AtIndicatorButton";
			this.AtIndicatorButton.Size = new System.Drawing.Size(48, 19);
			this.AtIndicatorButton.TabIndex = 1;
			this.AtIndicatorButton.Text = "At: 0.7\"";
			this.statusBarPane3.AutoSize = true;
			this.statusBarPane3.Controls.Add(this.WordsIndicatorButton);
			this.statusBarPane3.Id = "4803d03d-d60d-4912-a9ec-b9899378244c";
			this.statusBarPane3.Location = new System.Drawing.Point(139, 0);
			this.statusBarPane3.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane3.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane3.Name = "statusBarPane3";
			this.statusBarPane3.Size = new System.Drawing.Size(78, 22);
			this.statusBarPane3.TabIndex = 1;
			this.WordsIndicatorButton.AutoSize = true;
			this.WordsIndicatorButton.Id = "f16d334a-c124-49a9-95a6-90664c2c6acf";
			this.WordsIndicatorButton.Location = new System.Drawing.Point(3, 2);
			this.WordsIndicatorButton.Name = "WordsIndicatorButton";
			this.WordsIndicatorButton.Size = new System.Drawing.Size(54, 19);
			this.WordsIndicatorButton.TabIndex = 0;
			this.WordsIndicatorButton.Text = "Words: 0";
			this.statusBarPane4.AutoSize = true;
			this.statusBarPane4.Controls.Add(this.LanguageIndicatorButton);
			this.statusBarPane4.Id = "2e474885-4e8e-4c4c-b28c-0ceee3a031e2";
			this.statusBarPane4.Location = new System.Drawing.Point(217, 0);
			this.statusBarPane4.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane4.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane4.Name = "statusBarPane4";
			this.statusBarPane4.Size = new System.Drawing.Size(143, 22);
			this.statusBarPane4.TabIndex = 2;
			this.LanguageIndicatorButton.AutoSize = true;
			this.LanguageIndicatorButton.Id = "88fb78f5-c8d6-4e95-8d61-4d020ec87873";
			this.LanguageIndicatorButton.Location = new System.Drawing.Point(3, 2);
			this.LanguageIndicatorButton.Name = "LanguageIndicatorButton";
			this.LanguageIndicatorButton.Size = new System.Drawing.Size(119, 19);
			this.LanguageIndicatorButton.TabIndex = 0;
			this.LanguageIndicatorButton.Text = "English (United States)";
			this.statusBarPane5.AutoSize = true;
			this.statusBarPane5.Controls.Add(this.RecordMacroButton);
			this.statusBarPane5.Id = "16d708f1-36fd-4521-855c-29fadace090a";
			this.statusBarPane5.Location = new System.Drawing.Point(360, 0);
			this.statusBarPane5.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane5.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane5.Name = "statusBarPane5";
			this.statusBarPane5.Size = new System.Drawing.Size(50, 22);
			this.statusBarPane5.TabIndex = 3;
			this.RecordMacroButton.AutoSize = true;
			this.RecordMacroButton.Id = "1c43b742-898d-4619-9693-2c88838527d5";
			this.RecordMacroButton.InformativenessFixedLevel = "Elegant.Ui.StatusBarPaneButtonInformativenessLevel:SmallImageWithText";
			this.RecordMacroButton.Location = new System.Drawing.Point(3, 2);
			this.RecordMacroButton.Name = "RecordMacroButton";
			this.RecordMacroButton.Size = new System.Drawing.Size(26, 19);
			this.RecordMacroButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecordMacro)});
			this.RecordMacroButton.TabIndex = 0;
			this.statusBarPane6.AutoSize = true;
			this.statusBarPane6.Controls.Add(this.PlayTestProgressBarToggleButton);
			this.statusBarPane6.Controls.Add(this.TestProgressBar);
			this.statusBarPane6.Id = "ddd970a8-0d46-445d-a94a-456f959c52b1";
			this.statusBarPane6.Location = new System.Drawing.Point(410, 0);
			this.statusBarPane6.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane6.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane6.Name = "statusBarPane6";
			this.statusBarPane6.Size = new System.Drawing.Size(254, 22);
			this.statusBarPane6.TabIndex = 4;
			this.PlayTestProgressBarToggleButton.AutoSize = true;
			this.PlayTestProgressBarToggleButton.Id = "0c27b0cd-1350-474c-ba33-ceed741bc1d3";
			this.PlayTestProgressBarToggleButton.Location = new System.Drawing.Point(3, 2);
			this.PlayTestProgressBarToggleButton.Name = "PlayTestProgressBarToggleButton";
			this.PlayTestProgressBarToggleButton.Size = new System.Drawing.Size(146, 19);
			this.PlayTestProgressBarToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PlayProgress)});
			this.PlayTestProgressBarToggleButton.TabIndex = 1;
			this.PlayTestProgressBarToggleButton.Text = "Click to run the progress";
			this.PlayTestProgressBarToggleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.PlayTestProgressBarToggleButton.PressedChanged += new System.EventHandler(this.PlayTestProgressBarToggleButton_PressedChanged);
			this.TestProgressBar.DesiredWidth = 82;
			this.TestProgressBar.Id = "63c789b9-e632-4e9a-9017-edf59b54bd75";
			this.TestProgressBar.Location = new System.Drawing.Point(151, 2);
			this.TestProgressBar.Name = "TestProgressBar";
			this.TestProgressBar.Size = new System.Drawing.Size(82, 19);
			this.TestProgressBar.TabIndex = 0;
			this.TestProgressBar.Text = "progressBar1";
			this.TestProgressBar.Value = 20;
			this.statusBarControlsArea1.AutoSize = true;
			this.statusBarControlsArea1.Controls.Add(this.statusBarPane1);
			this.statusBarControlsArea1.Dock = System.Windows.Forms.DockStyle.Right;
			this.statusBarControlsArea1.Id = "8c3e49b8-4275-4f6a-a394-93f8a2569f3f";
			this.statusBarControlsArea1.Location = new System.Drawing.Point(709, 0);
			this.statusBarControlsArea1.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarControlsArea1.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarControlsArea1.Name = "statusBarControlsArea1";
			this.statusBarControlsArea1.Size = new System.Drawing.Size(213, 22);
			this.statusBarControlsArea1.TabIndex = 0;
			this.statusBarPane1.AutoSize = true;
			this.statusBarPane1.Controls.Add(this.buttonGroup1);
			this.statusBarPane1.Controls.Add(this.ScaleIndicatorButton);
			this.statusBarPane1.Id = "ea9db3e2-e4e6-4fc8-a4f4-3ba3cafbccbf";
			this.statusBarPane1.Location = new System.Drawing.Point(0, 0);
			this.statusBarPane1.MaximumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane1.MinimumSize = new System.Drawing.Size(0, 22);
			this.statusBarPane1.Name = "statusBarPane1";
			this.statusBarPane1.Size = new System.Drawing.Size(177, 22);
			this.statusBarPane1.TabIndex = 0;
			this.buttonGroup1.AutoSize = true;
			this.buttonGroup1.Controls.Add(this.PrintLayoutIndicatorToggleButton);
			this.buttonGroup1.Controls.Add(this.FullScreenReadingIndicatorToggleButton);
			this.buttonGroup1.Controls.Add(this.WebLayoutIndicatorToggleButton);
			this.buttonGroup1.Controls.Add(this.OutlineIndicatorToggleButton);
			this.buttonGroup1.Controls.Add(this.DraftIndicatorToggleButton);
			this.buttonGroup1.Id = "4f2e0877-51cd-4de1-ae9a-f0eaa08ea669";
			this.buttonGroup1.Location = new System.Drawing.Point(3, 2);
			this.buttonGroup1.Name = "buttonGroup1";
			this.buttonGroup1.Size = new System.Drawing.Size(110, 19);
			this.buttonGroup1.TabIndex = 1;
			this.PrintLayoutIndicatorToggleButton.Id = "09355c84-31d0-48dd-8444-241dd55b2cc8";
			this.PrintLayoutIndicatorToggleButton.Location = new System.Drawing.Point(0, 0);
			this.PrintLayoutIndicatorToggleButton.Name = "PrintLayoutIndicatorToggleButton";
			this.PrintLayoutIndicatorToggleButton.Pressed = true;
			this.PrintLayoutIndicatorToggleButton.RadioGroupName = "1";
			this.PrintLayoutIndicatorToggleButton.Size = new System.Drawing.Size(20, 19);
			this.PrintLayoutIndicatorToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PrintLayoutIndicator)});
			this.PrintLayoutIndicatorToggleButton.TabIndex = 0;
			this.PrintLayoutIndicatorToggleButton.Text = "toggleButton8";
			this.FullScreenReadingIndicatorToggleButton.Id = "47673e23-843c-4090-9ed7-8328614d8bb1";
			this.FullScreenReadingIndicatorToggleButton.Location = new System.Drawing.Point(20, 0);
			this.FullScreenReadingIndicatorToggleButton.Name = "FullScreenReadingIndicatorToggleButton";
			this.FullScreenReadingIndicatorToggleButton.RadioGroupName = "1";
			this.FullScreenReadingIndicatorToggleButton.Size = new System.Drawing.Size(20, 19);
			this.FullScreenReadingIndicatorToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FullScreenReadingIndicator)});
			this.FullScreenReadingIndicatorToggleButton.TabIndex = 1;
			this.FullScreenReadingIndicatorToggleButton.Text = "toggleButton9";
			this.WebLayoutIndicatorToggleButton.Id = "501adc88-73b2-4dcd-b9bc-c4e157695ded";
			this.WebLayoutIndicatorToggleButton.Location = new System.Drawing.Point(40, 0);
			this.WebLayoutIndicatorToggleButton.Name = "WebLayoutIndicatorToggleButton";
			this.WebLayoutIndicatorToggleButton.RadioGroupName = "1";
			this.WebLayoutIndicatorToggleButton.Size = new System.Drawing.Size(20, 19);
			this.WebLayoutIndicatorToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WebLayoutIndicator)});
			this.WebLayoutIndicatorToggleButton.TabIndex = 2;
			this.WebLayoutIndicatorToggleButton.Text = "toggleButton10";
			this.OutlineIndicatorToggleButton.Id = "4021838e-f5ec-4062-818c-88f3c91fdeb2";
			this.OutlineIndicatorToggleButton.Location = new System.Drawing.Point(60, 0);
			this.OutlineIndicatorToggleButton.Name = "OutlineIndicatorToggleButton";
			this.OutlineIndicatorToggleButton.RadioGroupName = "1";
			this.OutlineIndicatorToggleButton.Size = new System.Drawing.Size(20, 19);
			this.OutlineIndicatorToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OutlineIndicator)});
			this.OutlineIndicatorToggleButton.TabIndex = 3;
			this.OutlineIndicatorToggleButton.Text = "toggleButton11";
			this.DraftIndicatorToggleButton.Id = "8c6e7d19-a7f5-47d0-89c9-38135458f880";
			this.DraftIndicatorToggleButton.Location = new System.Drawing.Point(80, 0);
			this.DraftIndicatorToggleButton.Name = "DraftIndicatorToggleButton";
			this.DraftIndicatorToggleButton.RadioGroupName = "1";
			this.DraftIndicatorToggleButton.Size = new System.Drawing.Size(20, 19);
			this.DraftIndicatorToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DraftIndicator)});
			this.DraftIndicatorToggleButton.TabIndex = 4;
			this.DraftIndicatorToggleButton.Text = "toggleButton12";
			this.ScaleIndicatorButton.AutoSize = true;
			this.ScaleIndicatorButton.Id = "f4ca9ce9-8964-44cc-9d56-ada8cff39a28";
			this.ScaleIndicatorButton.Location = new System.Drawing.Point(115, 2);
			this.ScaleIndicatorButton.Name = "ScaleIndicatorButton";
			this.ScaleIndicatorButton.Size = new System.Drawing.Size(39, 19);
			this.ScaleIndicatorButton.TabIndex = 2;
			this.ScaleIndicatorButton.Text = "100%";
			this.EquationToolsContextualTabGroup.Caption = "Equation Tools";
			this.EquationToolsContextualTabGroup.Color = Elegant.Ui.RibbonContextualTabGroupColor.FromColor;
			this.EquationToolsContextualTabGroup.TabPages.AddRange(new Elegant.Ui.RibbonTabPage[] {
				this.DesignTabPage});
			this.DesignTabPage.Controls.Add(this.EquationToolsToolsGroup);
			this.DesignTabPage.Controls.Add(this.EquationToolsSymbolsGroup);
			this.DesignTabPage.Controls.Add(this.EquationToolsStructuresGroup);
			this.DesignTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
			this.DesignTabPage.Id = "ce32d2be-eaf9-4827-ba99-19d4e756340f";
			this.DesignTabPage.KeyTip = "JE";
			this.DesignTabPage.Location = new System.Drawing.Point(0, 0);
			this.DesignTabPage.Name = "DesignTabPage";
			this.DesignTabPage.Size = new System.Drawing.Size(922, 95);
			this.DesignTabPage.TabIndex = 0;
			this.DesignTabPage.Text = "Design";
			this.EquationToolsToolsGroup.Controls.Add(this.EquationToolsEquationDropDown);
			this.EquationToolsToolsGroup.Controls.Add(this.ProfessionalButton);
			this.EquationToolsToolsGroup.Controls.Add(this.LinearButton);
			this.EquationToolsToolsGroup.Controls.Add(this.NormalTextButton);
			this.EquationToolsToolsGroup.DialogLauncherButtonCommandName = "EquationTools";
			this.EquationToolsToolsGroup.DialogLauncherButtonKeyTip = "T";
			this.EquationToolsToolsGroup.DialogLauncherButtonScreenTip.Caption = "Equation Options";
			this.EquationToolsToolsGroup.DialogLauncherButtonScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ToolsLauncherButtonScreenTip_Large;
			this.EquationToolsToolsGroup.DialogLauncherButtonScreenTip.Text = "Launch the Equation Options dialog box to configure advanced options.";
			this.EquationToolsToolsGroup.Id = "a2713f6c-e665-4893-85f8-79b98f63f742";
			this.EquationToolsToolsGroup.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
			this.EquationToolsToolsGroup.Location = new System.Drawing.Point(4, 3);
			this.EquationToolsToolsGroup.Name = "EquationToolsToolsGroup";
			this.EquationToolsToolsGroup.ScreenTip.Text = "Tools";
			this.EquationToolsToolsGroup.Size = new System.Drawing.Size(142, 0);
			this.EquationToolsToolsGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Equation_Small)});
			this.EquationToolsToolsGroup.TabIndex = 0;
			this.EquationToolsToolsGroup.Text = "Tools";
			this.EquationToolsEquationDropDown.CommandName = "Equation";
			this.EquationToolsEquationDropDown.Id = "30a5ed20-17e0-45d6-8577-03518193f771";
			this.EquationToolsEquationDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.EquationToolsEquationDropDown.KeyTip = "E";
			this.EquationToolsEquationDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Equation_Large)});
			this.EquationToolsEquationDropDown.Location = new System.Drawing.Point(4, 2);
			this.EquationToolsEquationDropDown.Name = "EquationToolsEquationDropDown";
			this.EquationToolsEquationDropDown.Popup = this.popupMenu64;
			this.EquationToolsEquationDropDown.ScreenTip.Caption = "Equation (Alt+=)";
			this.EquationToolsEquationDropDown.ScreenTip.Text = "Insert common mathematical equations or build up your own equations using a libr" +
				"ary of math symbols.";
			this.EquationToolsEquationDropDown.Size = new System.Drawing.Size(48, 0);
			this.EquationToolsEquationDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Equation_Small)});
			this.EquationToolsEquationDropDown.TabIndex = 0;
			this.EquationToolsEquationDropDown.Text = "Equation";
			this.popupMenu64.Items.AddRange(new System.Windows.Forms.Control[] {
				this.template1Button,
				this.template2Button,
				this.template3Button});
			this.popupMenu64.PlacementMode = Elegant.Ui.PopupPlacementMode.BottomLeft;
			this.popupMenu64.Size = new System.Drawing.Size(100, 100);
			this.template1Button.Id = "f5f48ac3-5f2e-47df-8a0a-c1b846ede8cb";
			this.template1Button.KeyTip = "1";
			this.template1Button.Location = new System.Drawing.Point(2, 2);
			this.template1Button.Name = "template1Button";
			this.template1Button.Size = new System.Drawing.Size(138, 21);
			this.template1Button.TabIndex = 3;
			this.template1Button.Text = "template 1";
			this.template2Button.Id = "b5072ffe-454b-480a-afcb-24ca943cc70d";
			this.template2Button.KeyTip = "2";
			this.template2Button.Location = new System.Drawing.Point(2, 23);
			this.template2Button.Name = "template2Button";
			this.template2Button.Size = new System.Drawing.Size(138, 21);
			this.template2Button.TabIndex = 4;
			this.template2Button.Text = "template 2";
			this.template3Button.Id = "2dc5e01e-6a3f-4269-a430-ff056616ae54";
			this.template3Button.KeyTip = "3";
			this.template3Button.Location = new System.Drawing.Point(2, 44);
			this.template3Button.Name = "template3Button";
			this.template3Button.Size = new System.Drawing.Size(138, 21);
			this.template3Button.TabIndex = 5;
			this.template3Button.Text = "template 3";
			this.ProfessionalButton.CommandName = "Proffesional";
			this.ProfessionalButton.Id = "450d6b16-1439-4ab0-9387-a047a91d9b88";
			this.ProfessionalButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ProfessionalButton.KeyTip = "P";
			this.ProfessionalButton.Location = new System.Drawing.Point(54, 2);
			this.ProfessionalButton.Name = "ProfessionalButton";
			this.ProfessionalButton.ScreenTip.Caption = "Professional";
			this.ProfessionalButton.ScreenTip.Text = "Converts selections to 2-dimensional form for professional display.";
			this.ProfessionalButton.Size = new System.Drawing.Size(66, 0);
			this.ProfessionalButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Professional_Small)});
			this.ProfessionalButton.TabIndex = 1;
			this.ProfessionalButton.Text = "Professional";
			this.LinearButton.CommandName = "Linear";
			this.LinearButton.Id = "88a51442-a8c8-425b-b9b0-e5acdf4c96c8";
			this.LinearButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.LinearButton.KeyTip = "L";
			this.LinearButton.Location = new System.Drawing.Point(122, 2);
			this.LinearButton.Name = "LinearButton";
			this.LinearButton.ScreenTip.Caption = "Linear";
			this.LinearButton.ScreenTip.Text = "Convents selection to a 1-dimensional form for easy editing.";
			this.LinearButton.Size = new System.Drawing.Size(38, 0);
			this.LinearButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Linear_Small)});
			this.LinearButton.TabIndex = 2;
			this.LinearButton.Text = "Linear";
			this.NormalTextButton.CommandName = "NormalText";
			this.NormalTextButton.Id = "61e5b549-98cf-4b41-a115-72b20cd522f4";
			this.NormalTextButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.NormalTextButton.KeyTip = "N";
			this.NormalTextButton.Location = new System.Drawing.Point(162, 2);
			this.NormalTextButton.Name = "NormalTextButton";
			this.NormalTextButton.ScreenTip.Caption = "Normal Text";
			this.NormalTextButton.ScreenTip.Text = "Use non-math text in a math region.";
			this.NormalTextButton.Size = new System.Drawing.Size(66, 0);
			this.NormalTextButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NormalText_Small)});
			this.NormalTextButton.TabIndex = 3;
			this.NormalTextButton.Text = "Normal Text";
			this.EquationToolsSymbolsGroup.Controls.Add(this.EquationSymbolsGallery);
			this.EquationToolsSymbolsGroup.Controls.Add(this.BasicMathRadioButton);
			this.EquationToolsSymbolsGroup.Controls.Add(this.GeometryRadioButton);
			this.EquationToolsSymbolsGroup.DialogLauncherButtonVisible = false;
			this.EquationToolsSymbolsGroup.Id = "ed6bf8b5-f8df-44e4-a78f-a6b093ada921";
			this.EquationToolsSymbolsGroup.KeyTip = "ZS";
			this.EquationToolsSymbolsGroup.Location = new System.Drawing.Point(148, 3);
			this.EquationToolsSymbolsGroup.Name = "EquationToolsSymbolsGroup";
			this.EquationToolsSymbolsGroup.ScreenTip.Text = "Symbols";
			this.EquationToolsSymbolsGroup.Size = new System.Drawing.Size(394, 0);
			this.EquationToolsSymbolsGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
				new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbols_Small)});
			this.EquationToolsSymbolsGroup.TabIndex = 1;
			this.EquationToolsSymbolsGroup.Text = "Symbols";
			this.EquationSymbolsGallery.CommandName = "EquationSymbols";
			SampleRibbon.SetGalleryItemHeightMeasurementMode(this.EquationSymbolsGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.NoContent);
			this.EquationSymbolsGallery.Id = "f24b9197-549c-493b-a745-2ff2ad2f9ed6";
			this.EquationSymbolsGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:Expanded";
			this.EquationSymbolsGallery.InteractionMode = Elegant.Ui.GalleryInteractionMode.KeyboardAndMouse;
			this.EquationSymbolsGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
				new Elegant.Ui.GalleryItemCategory("Basic Math", "Basic Math", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Lowercase", "Lowercase", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Uppercase", "Uppercase", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Letter-Like Symbols", "Letter-Like Symbols", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Common Binary Operators", "Common Binary Operators", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Common Relational Operators", "Common Relational Operators", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Basic N-ary Operators", "Basic N-ary Operators", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Advanced Binary Operators", "Advanced Binary Operators", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Advanced Relational Operators", "Advanced Relational Operators", false, true, null),
				new Elegant.Ui.GalleryItemCategory("Arrows", "Arrows", false, true, null)});
			this.EquationSymbolsGallery.ItemCategoryFilterEnabled = true;
			this.EquationSymbolsGallery.ItemCategoryFilters.AddRange(new Elegant.Ui.GalleryItemCategoryFilter[] {
				new Elegant.Ui.GalleryItemCategoryFilter("Basic Math",
					new string[] {
						"Basic Math"
					}),
				new Elegant.Ui.GalleryItemCategoryFilter("Greek Letters",
					new string[] {
						"Lowercase",
						"Uppercase"
					}),
				new Elegant.Ui.GalleryItemCategoryFilter("Letter-Like Symbols",
					new string[] {
						"Letter-Like Symbols"
					}),
				new Elegant.Ui.GalleryItemCategoryFilter("Operators",
					new string[] {
						"Common Binary Operators",
						"Common Relational Operators",
						"Basic N-ary Operators",
						"Advanced Binary Operators",
						"Advanced Relational Operators"
					}),
				new Elegant.Ui.GalleryItemCategoryFilter("Arrows",
					new string[] {
						"Arrows"})});
			this.EquationSymbolsGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.EquationSymbolsGallery.ItemContentPadding = new System.Windows.Forms.Padding(0);
			this.EquationSymbolsGallery.ItemHeight = 28;
		}
	}
}
