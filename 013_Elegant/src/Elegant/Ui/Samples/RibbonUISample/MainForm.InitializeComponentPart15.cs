/*
 * Sets the layout, key tips, screen tips, images and popup menu items of MainForm's ribbon
 * controls.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

using Microsoft.VisualBasic.FileIO;

using Elegant.Ui.Samples.RibbonUISample.Properties;

#pragma warning disable 169, 414

namespace Elegant.Ui.Samples.RibbonUISample
{
	public partial class MainForm : Form
	{
		/// <summary>
		/// The referenced control fields must already be constructed before this runs, or the first
		/// property assignment throws.
		/// </summary>
		private void InitializeComponentPart15()
		{
			this.ContinuousToggleButton.Location = new System.Drawing.Point(2, 23);
			this.ContinuousToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.ContinuousToggleButton.Name = "ContinuousToggleButton";
			this.ContinuousToggleButton.Size = new System.Drawing.Size(204, 21);
			this.ContinuousToggleButton.TabIndex = 4;
			this.ContinuousToggleButton.Text = "&Continuous";
			this.RestartEachPageToggleButton.CommandName = "RestartEachPageOfLineNumbers";
			this.RestartEachPageToggleButton.Id = "c56fcaac-9226-43fe-97bb-30e20f89f5d9";
			this.RestartEachPageToggleButton.KeyTip = "R";
			this.RestartEachPageToggleButton.Location = new System.Drawing.Point(2, 44);
			this.RestartEachPageToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.RestartEachPageToggleButton.Name = "RestartEachPageToggleButton";
			this.RestartEachPageToggleButton.Size = new System.Drawing.Size(204, 21);
			this.RestartEachPageToggleButton.TabIndex = 5;
			this.RestartEachPageToggleButton.Text = "&Restart Each Page";
			this.RestartEachSectionToggleButton.CommandName = "RestartEachSectionOfLineNumbers";
			this.RestartEachSectionToggleButton.Id = "88b8bc11-ce9d-4b13-a6b0-9f703042a74a";
			this.RestartEachSectionToggleButton.KeyTip = "E";
			this.RestartEachSectionToggleButton.Location = new System.Drawing.Point(2, 65);
			this.RestartEachSectionToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.RestartEachSectionToggleButton.Name = "RestartEachSectionToggleButton";
			this.RestartEachSectionToggleButton.Size = new System.Drawing.Size(204, 21);
			this.RestartEachSectionToggleButton.TabIndex = 6;
			this.RestartEachSectionToggleButton.Text = "R&estart Each Section";
			this.SuppressForCurrentParagraphToggleButton.CommandName = "SuprressForCurrentParagraphOfLineNumbers";
			this.SuppressForCurrentParagraphToggleButton.Id = "a1afe891-ed12-4d1b-80c1-576f884821e1";
			this.SuppressForCurrentParagraphToggleButton.KeyTip = "S";
			this.SuppressForCurrentParagraphToggleButton.Location = new System.Drawing.Point(2, 86);
			this.SuppressForCurrentParagraphToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.SuppressForCurrentParagraphToggleButton.Name = "SuppressForCurrentParagraphToggleButton";
			this.SuppressForCurrentParagraphToggleButton.Size = new System.Drawing.Size(204, 21);
			this.SuppressForCurrentParagraphToggleButton.TabIndex = 7;
			this.SuppressForCurrentParagraphToggleButton.Text = "&Suprress for Current Paragraph";
			this.LineNumberingOptionsButton.CommandName = "LineNumberingOptions";
			this.LineNumberingOptionsButton.Id = "e8699f2a-961e-41dc-b4af-a9bec9ab9197";
			this.LineNumberingOptionsButton.KeyTip = "L";
			this.LineNumberingOptionsButton.Location = new System.Drawing.Point(2, 107);
			this.LineNumberingOptionsButton.Margin = new System.Windows.Forms.Padding(0);
			this.LineNumberingOptionsButton.Name = "LineNumberingOptionsButton";
			this.LineNumberingOptionsButton.Size = new System.Drawing.Size(204, 21);
			this.LineNumberingOptionsButton.TabIndex = 9;
			this.LineNumberingOptionsButton.Text = "&Line Numbering Options...";
			this.HyphenationDropDown.CommandName = "Hyphenation";
			this.HyphenationDropDown.Id = "5eab2e62-5a5f-4731-9c28-cf399cc9710f";
			this.HyphenationDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			this.HyphenationDropDown.KeyTip = "H";
			this.PageSetupGroup.SetLayoutGroupName(this.HyphenationDropDown, "Page Setup 1");
			this.HyphenationDropDown.Location = new System.Drawing.Point(353, 2);
			this.HyphenationDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.HyphenationDropDown.Name = "HyphenationDropDown";
			this.HyphenationDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.HyphenationDropDown.Popup = this.popupMenu51;
			this.HyphenationDropDown.ScreenTip.Caption = "Hyphenation";
			this.HyphenationDropDown.ScreenTip.Text = "Turn on hyphenation, which allows Word to break lines between the syllables of wo" +
				"rds.\r\n\r\nBooks and magazines hyphenate their text in order to have more uniform s" +
				"pacing between words.";
			this.HyphenationDropDown.Size = new System.Drawing.Size(77, 0);
			this.HyphenationDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Hyphenation_Small)});
			this.HyphenationDropDown.TabIndex = 6;
			this.HyphenationDropDown.Text = "Hyphenation";
			this.popupMenu51.Items.AddRange(new System.Windows.Forms.Control[] {
            this.NoneToggleButton,
            this.AutomaticToggleButton,
            this.ManualButton,
            this.separator18,
            this.HyphenationOptionsButton});
			this.popupMenu51.PlacementMode = PopupPlacementMode.Right;
			this.popupMenu51.Size = new System.Drawing.Size(100, 100);
			this.NoneToggleButton.CommandName = "NoneOfHyphenation";
			this.NoneToggleButton.Id = "43cc5ffa-1146-4146-8c13-75eb75a0931f";
			this.NoneToggleButton.KeyTip = "N";
			this.NoneToggleButton.Location = new System.Drawing.Point(2, 2);
			this.NoneToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.NoneToggleButton.Name = "NoneToggleButton";
			this.NoneToggleButton.Size = new System.Drawing.Size(167, 21);
			this.NoneToggleButton.TabIndex = 3;
			this.NoneToggleButton.Text = "&None";
			this.AutomaticToggleButton.CommandName = "AutomaticOfHyphenation";
			this.AutomaticToggleButton.Id = "59659d5a-b89e-4c55-810f-5ecfae799d17";
			this.AutomaticToggleButton.KeyTip = "U";
			this.AutomaticToggleButton.Location = new System.Drawing.Point(2, 23);
			this.AutomaticToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.AutomaticToggleButton.Name = "AutomaticToggleButton";
			this.AutomaticToggleButton.Size = new System.Drawing.Size(167, 21);
			this.AutomaticToggleButton.TabIndex = 4;
			this.AutomaticToggleButton.Text = "A&utomatic";
			this.ManualButton.CommandName = "ManualOfHyphenation";
			this.ManualButton.Id = "d644a21b-3f9d-443f-ac16-b612a5cc4405";
			this.ManualButton.KeyTip = "M";
			this.ManualButton.Location = new System.Drawing.Point(2, 44);
			this.ManualButton.Margin = new System.Windows.Forms.Padding(0);
			this.ManualButton.Name = "ManualButton";
			this.ManualButton.Size = new System.Drawing.Size(167, 21);
			this.ManualButton.TabIndex = 5;
			this.ManualButton.Text = "&Manual";
			this.separator18.Id = "6aa08278-ec13-416e-b988-a68198ce65d7";
			this.separator18.Location = new System.Drawing.Point(2, 65);
			this.separator18.Margin = new System.Windows.Forms.Padding(0);
			this.separator18.Name = "separator18";
			this.separator18.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
			this.separator18.Size = new System.Drawing.Size(167, 5);
			this.separator18.TabIndex = 6;
			this.separator18.Text = "separator18";
			this.HyphenationOptionsButton.CommandName = "HyphenationOptions";
			this.HyphenationOptionsButton.Id = "732d333d-1048-4858-b524-3f7ca3359bc0";
			this.HyphenationOptionsButton.KeyTip = "H";
			this.HyphenationOptionsButton.Location = new System.Drawing.Point(2, 70);
			this.HyphenationOptionsButton.Margin = new System.Windows.Forms.Padding(0);
			this.HyphenationOptionsButton.Name = "HyphenationOptionsButton";
			this.HyphenationOptionsButton.Size = new System.Drawing.Size(167, 21);
			this.HyphenationOptionsButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Hyphenation_Small)});
			this.HyphenationOptionsButton.TabIndex = 7;
			this.HyphenationOptionsButton.Text = "&Hyphenation Options...";
			this.PageBackgroundGroup.Controls.Add(this.WatermarkDropDown);
			this.PageBackgroundGroup.Controls.Add(this.PageColorDropDown);
			this.PageBackgroundGroup.Controls.Add(this.PageBordersButton);
			this.PageBackgroundGroup.DialogLauncherButtonVisible = false;
			this.PageBackgroundGroup.Id = "f8ff7e73-f53d-4141-9820-64185580010a";
			this.PageBackgroundGroup.KeyTip = "ZB";
			this.PageBackgroundGroup.Location = new System.Drawing.Point(356, 3);
			this.PageBackgroundGroup.Name = "PageBackgroundGroup";
			this.PageBackgroundGroup.Size = new System.Drawing.Size(98, 0);
			this.PageBackgroundGroup.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.PageBorders_Small)});
			this.PageBackgroundGroup.TabIndex = 2;
			this.PageBackgroundGroup.Text = "Page Background";
			this.WatermarkDropDown.CommandName = "Watermark";
			this.WatermarkDropDown.Id = "af2c5245-9104-41d6-b36f-0605e4e04572";
			this.WatermarkDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.WatermarkDropDown.KeyTip = "PW";
			this.WatermarkDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Watermark_Large)});
			this.PageBackgroundGroup.SetLayoutGroupName(this.WatermarkDropDown, "Page Background");
			this.WatermarkDropDown.Location = new System.Drawing.Point(4, 2);
			this.WatermarkDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.WatermarkDropDown.Name = "WatermarkDropDown";
			this.WatermarkDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.WatermarkDropDown.Popup = this.popupMenu49;
			this.WatermarkDropDown.ScreenTip.Caption = "Watermark";
			this.WatermarkDropDown.ScreenTip.Image = Resources.Watermark_ScreenTip;
			this.WatermarkDropDown.ScreenTip.Text = "Insert ghosted text behind the content on the page.\r\n\r\nThis is often used to indi" +
				"cate that a document is to be treated specially, such as Confidential or Urgent." +
				"";
			this.WatermarkDropDown.Size = new System.Drawing.Size(69, 0);
			this.WatermarkDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Watermark_Small)});
			this.WatermarkDropDown.TabIndex = 0;
			this.WatermarkDropDown.Text = "Watermark";
			this.popupMenu49.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfWatermarkButton,
            this.Item2OfWatermarkButton,
            this.Item3OfWatermarkButton});
			this.popupMenu49.PlacementMode = PopupPlacementMode.Right;
			this.popupMenu49.Size = new System.Drawing.Size(100, 100);
			this.Item1OfWatermarkButton.Id = "80a681e0-9af5-4c9b-81c2-9ee1ce62bd59";
			this.Item1OfWatermarkButton.KeyTip = "1";
			this.Item1OfWatermarkButton.Location = new System.Drawing.Point(2, 2);
			this.Item1OfWatermarkButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item1OfWatermarkButton.Name = "Item1OfWatermarkButton";
			this.Item1OfWatermarkButton.Size = new System.Drawing.Size(138, 21);
			this.Item1OfWatermarkButton.TabIndex = 3;
			this.Item1OfWatermarkButton.Text = "Item 1";
			this.Item2OfWatermarkButton.Id = "08eb8d7d-fdf0-4d7c-9fca-7641cf3ca337";
			this.Item2OfWatermarkButton.KeyTip = "2";
			this.Item2OfWatermarkButton.Location = new System.Drawing.Point(2, 23);
			this.Item2OfWatermarkButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item2OfWatermarkButton.Name = "Item2OfWatermarkButton";
			this.Item2OfWatermarkButton.Size = new System.Drawing.Size(138, 21);
			this.Item2OfWatermarkButton.TabIndex = 4;
			this.Item2OfWatermarkButton.Text = "Item 2";
			this.Item3OfWatermarkButton.Id = "41d83db2-86bf-476a-9657-7b6bcc98b456";
			this.Item3OfWatermarkButton.KeyTip = "3";
			this.Item3OfWatermarkButton.Location = new System.Drawing.Point(2, 44);
			this.Item3OfWatermarkButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item3OfWatermarkButton.Name = "Item3OfWatermarkButton";
			this.Item3OfWatermarkButton.Size = new System.Drawing.Size(138, 21);
			this.Item3OfWatermarkButton.TabIndex = 5;
			this.Item3OfWatermarkButton.Text = "Item 3";
			this.PageColorDropDown.CommandName = "PageColor";
			this.PageColorDropDown.Id = "118361b2-1d14-4562-9412-f0209515a322";
			this.PageColorDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.PageColorDropDown.KeyTip = "PC";
			this.PageColorDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.PageColor_Large)});
			this.PageBackgroundGroup.SetLayoutGroupName(this.PageColorDropDown, "Page Background");
			this.PageColorDropDown.Location = new System.Drawing.Point(75, 2);
			this.PageColorDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PageColorDropDown.Name = "PageColorDropDown";
			this.PageColorDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.PageColorDropDown.Popup = this.popupMenu50;
			this.PageColorDropDown.ScreenTip.Caption = "Page Color";
			this.PageColorDropDown.ScreenTip.Image = Resources.PageColor_ScreenTip;
			this.PageColorDropDown.ScreenTip.Text = "Choose a color for the background of the page.";
			this.PageColorDropDown.Size = new System.Drawing.Size(69, 0);
			this.PageColorDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.PageColor_Small)});
			this.PageColorDropDown.TabIndex = 1;
			this.PageColorDropDown.Text = "Page Color";
			this.popupMenu50.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfPageColorButton,
            this.Item2OfPageColorButton,
            this.Item3OfPageColorButton});
			this.popupMenu50.PlacementMode = PopupPlacementMode.Right;
			this.popupMenu50.Size = new System.Drawing.Size(100, 100);
			this.Item1OfPageColorButton.Id = "219cce24-6f40-43bd-8db2-9bf6fc5b2847";
			this.Item1OfPageColorButton.KeyTip = "1";
			this.Item1OfPageColorButton.Location = new System.Drawing.Point(2, 2);
			this.Item1OfPageColorButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item1OfPageColorButton.Name = "Item1OfPageColorButton";
			this.Item1OfPageColorButton.Size = new System.Drawing.Size(138, 21);
			this.Item1OfPageColorButton.TabIndex = 3;
			this.Item1OfPageColorButton.Text = "Item 1";
			this.Item2OfPageColorButton.Id = "015adf39-f4d3-4df8-9eda-4a2abe4188bc";
			this.Item2OfPageColorButton.KeyTip = "2";
			this.Item2OfPageColorButton.Location = new System.Drawing.Point(2, 23);
			this.Item2OfPageColorButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item2OfPageColorButton.Name = "Item2OfPageColorButton";
			this.Item2OfPageColorButton.Size = new System.Drawing.Size(138, 21);
			this.Item2OfPageColorButton.TabIndex = 4;
			this.Item2OfPageColorButton.Text = "Item 2";
			this.Item3OfPageColorButton.Id = "5a902522-9cb3-4059-b436-587003c42216";
			this.Item3OfPageColorButton.KeyTip = "3";
			this.Item3OfPageColorButton.Location = new System.Drawing.Point(2, 44);
			this.Item3OfPageColorButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item3OfPageColorButton.Name = "Item3OfPageColorButton";
			this.Item3OfPageColorButton.Size = new System.Drawing.Size(138, 21);
			this.Item3OfPageColorButton.TabIndex = 5;
			this.Item3OfPageColorButton.Text = "Item 3";
			this.PageBordersButton.CommandName = "PageBorders";
			this.PageBordersButton.Id = "0a1b5c46-834b-432c-90af-85263e337385";
			this.PageBordersButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.PageBordersButton.KeyTip = "PB";
			this.PageBordersButton.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.PageBorders_Large)});
			this.PageBackgroundGroup.SetLayoutGroupName(this.PageBordersButton, "Page Background");
			this.PageBordersButton.Location = new System.Drawing.Point(146, 2);
			this.PageBordersButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PageBordersButton.Name = "PageBordersButton";
			this.PageBordersButton.Padding = new System.Windows.Forms.Padding(3);
			this.PageBordersButton.ScreenTip.Caption = "Page Borders";
			this.PageBordersButton.ScreenTip.Image = Resources.PageBorders_ScreenTip;
			this.PageBordersButton.ScreenTip.Text = "Add or change the border around the page.";
			this.PageBordersButton.Size = new System.Drawing.Size(73, 0);
			this.PageBordersButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.PageBorders_Small)});
			this.PageBordersButton.TabIndex = 2;
			this.PageBordersButton.Text = "Page Borders";
			this.ParagraphGroup.Controls.Add(this.IndentLabel);
			this.ParagraphGroup.Controls.Add(this.LeftNumericUpDown);
			this.ParagraphGroup.Controls.Add(this.RightNumericUpDown);
			this.ParagraphGroup.Controls.Add(this.separator9);
			this.ParagraphGroup.Controls.Add(this.SpacingLabel);
			this.ParagraphGroup.Controls.Add(this.BeforeNumericUpDown);
			this.ParagraphGroup.Controls.Add(this.AfterNumericUpDown);
			this.ParagraphGroup.DialogLauncherButtonKeyTip = "PG";
			this.ParagraphGroup.DialogLauncherButtonScreenTip.Caption = "Paragraph";
			this.ParagraphGroup.DialogLauncherButtonScreenTip.Image = Resources.Paragraph_ScreenTip;
			this.ParagraphGroup.DialogLauncherButtonScreenTip.Text = "Show the Paragraph dialog box.";
			this.ParagraphGroup.Id = "f53798ca-c02d-4118-9b40-e664a43d21e7";
			this.ParagraphGroup.KeyTip = "ZG";
			this.ParagraphGroup.Location = new System.Drawing.Point(456, 3);
			this.ParagraphGroup.Name = "ParagraphGroup";
			this.ParagraphGroup.Size = new System.Drawing.Size(191, 0);
			this.ParagraphGroup.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Left_Small)});
			this.ParagraphGroup.TabIndex = 3;
			this.ParagraphGroup.Text = "Paragraph";
			this.IndentLabel.Id = "c9a30d4b-2bd0-4a63-ba26-35cd5993edd5";
			this.IndentLabel.Location = new System.Drawing.Point(3, 2);
			this.IndentLabel.Margin = new System.Windows.Forms.Padding(0);
			this.IndentLabel.Name = "IndentLabel";
			this.IndentLabel.Size = new System.Drawing.Size(30, 13);
			this.IndentLabel.TabIndex = 0;
			this.IndentLabel.Text = "Indent";
			this.LeftNumericUpDown.CommandName = "LeftNumeric";
			this.LeftNumericUpDown.EditorImage = null;
			this.LeftNumericUpDown.EditorImageSize = new System.Drawing.Size(0, 0);
			this.LeftNumericUpDown.Id = "a2d89ba4-7501-4c28-9d12-921b1f87f2b8";
			this.LeftNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDown");
			this.LeftNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel");
			this.LeftNumericUpDown.KeyTip = "IL";
			this.LeftNumericUpDown.LabelAreaWidthTemplate = "Right:";
			this.LeftNumericUpDown.LabelText = "Left:";
			this.ParagraphGroup.SetLayoutGroupName(this.LeftNumericUpDown, "Paragraph 1");
			this.LeftNumericUpDown.Location = new System.Drawing.Point(34, 2);
			this.LeftNumericUpDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.LeftNumericUpDown.Name = "LeftNumericUpDown";
			this.LeftNumericUpDown.ScreenTip.Caption = "Indent Left";
			this.LeftNumericUpDown.ScreenTip.Text = "Move in the left side of the paragraph by a certain amount.\r\n\r\nTo change the mar" +
				"gins for the whole document, click the Margins button.";
			this.LeftNumericUpDown.Size = new System.Drawing.Size(68, 19);
			this.LeftNumericUpDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Left_Small)});
			this.LeftNumericUpDown.TabIndex = 1;
			this.LeftNumericUpDown.TextEditorWidth = 45;
			this.RightNumericUpDown.CommandName = "RightNumeric";
			this.RightNumericUpDown.EditorImage = null;
			this.RightNumericUpDown.EditorImageSize = new System.Drawing.Size(0, 0);
			this.RightNumericUpDown.Id = "3ac6d50f-76ed-4902-b9ee-2940aff147ba";
			this.RightNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDown");
			this.RightNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel");
			this.RightNumericUpDown.KeyTip = "IR";
			this.RightNumericUpDown.LabelText = "Right:";
			this.ParagraphGroup.SetLayoutGroupName(this.RightNumericUpDown, "Paragraph 1");
			this.RightNumericUpDown.Location = new System.Drawing.Point(104, 2);
			this.RightNumericUpDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.RightNumericUpDown.Name = "RightNumericUpDown";
			this.RightNumericUpDown.ScreenTip.Caption = "Indent Right";
			this.RightNumericUpDown.ScreenTip.Text = "Move in the right side of the paragraph by a certain amount.\r\n\r\nTo change the mar" +
				"gins for the whole document, click the Margins button.";
			this.RightNumericUpDown.Size = new System.Drawing.Size(68, 19);
			this.RightNumericUpDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Right_Small)});
			this.RightNumericUpDown.TabIndex = 2;
			this.RightNumericUpDown.TextEditorWidth = 45;
			this.separator9.Id = "f5c12fe8-d91b-4460-b3b0-66eb366c6812";
			this.separator9.Location = new System.Drawing.Point(176, 7);
			this.separator9.Margin = new System.Windows.Forms.Padding(3, 5, 3, 7);
			this.separator9.Name = "separator9";
			this.separator9.Size = new System.Drawing.Size(2, -34);
			this.separator9.TabIndex = 3;
			this.separator9.Text = "separator9";
			this.SpacingLabel.Id = "ae6ae061-e797-4c1e-8407-a350457b316f";
			this.SpacingLabel.Location = new System.Drawing.Point(181, 2);
			this.SpacingLabel.Margin = new System.Windows.Forms.Padding(0);
			this.SpacingLabel.Name = "SpacingLabel";
			this.SpacingLabel.Size = new System.Drawing.Size(39, 13);
			this.SpacingLabel.TabIndex = 4;
			this.SpacingLabel.Text = "Spacing";
			this.BeforeNumericUpDown.CommandName = "BeforeNumeric";
			this.BeforeNumericUpDown.EditorImage = null;
			this.BeforeNumericUpDown.EditorImageSize = new System.Drawing.Size(0, 0);
			this.BeforeNumericUpDown.Id = "0eb9f5e6-2fcc-496d-ba34-d8e3fb404d1b";
			this.BeforeNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDown");
			this.BeforeNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel");
			this.BeforeNumericUpDown.KeyTip = "SB";
			this.BeforeNumericUpDown.LabelText = "Before:";
			this.ParagraphGroup.SetLayoutGroupName(this.BeforeNumericUpDown, "Paragraph 1");
			this.BeforeNumericUpDown.Location = new System.Drawing.Point(221, 2);
			this.BeforeNumericUpDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.BeforeNumericUpDown.Name = "BeforeNumericUpDown";
			this.BeforeNumericUpDown.ScreenTip.Caption = "Spacing Before";
			this.BeforeNumericUpDown.ScreenTip.Text = "Change the spacing between paragraphs by adding space above the selected paragra" +
				"phs.";
			this.BeforeNumericUpDown.Size = new System.Drawing.Size(68, 19);
			this.BeforeNumericUpDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Before_Small)});
			this.BeforeNumericUpDown.TabIndex = 5;
			this.BeforeNumericUpDown.TextEditorWidth = 45;
			this.AfterNumericUpDown.CommandName = "AfterNumeric";
			this.AfterNumericUpDown.EditorImage = null;
			this.AfterNumericUpDown.EditorImageSize = new System.Drawing.Size(0, 0);
			this.AfterNumericUpDown.Id = "61b62af8-62a6-4a4d-a99e-2d6e9db1e486";
			this.AfterNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDown");
			this.AfterNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel");
			this.AfterNumericUpDown.KeyTip = "SA";
			this.AfterNumericUpDown.LabelAreaWidthTemplate = "Before:";
			this.AfterNumericUpDown.LabelText = "After:";
			this.ParagraphGroup.SetLayoutGroupName(this.AfterNumericUpDown, "Paragraph 1");
			this.AfterNumericUpDown.Location = new System.Drawing.Point(291, 2);
			this.AfterNumericUpDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AfterNumericUpDown.Name = "AfterNumericUpDown";
			this.AfterNumericUpDown.ScreenTip.Caption = "Spacing After";
			this.AfterNumericUpDown.ScreenTip.Text = "Change the spacing between paragraphs by adding space below the selected paragra" +
				"phs.";
			this.AfterNumericUpDown.Size = new System.Drawing.Size(68, 19);
			this.AfterNumericUpDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.After_Small)});
			this.AfterNumericUpDown.TabIndex = 6;
			this.AfterNumericUpDown.TextEditorWidth = 45;
			this.ArrangeGroup.Controls.Add(this.PageLayoutPositionGallery);
			this.ArrangeGroup.Controls.Add(this.BringToFrontSplitButton);
			this.ArrangeGroup.Controls.Add(this.SendToBackSplitButton);
			this.ArrangeGroup.Controls.Add(this.TextWrappingDropDown);
			this.ArrangeGroup.Controls.Add(this.AlignDropDown);
			this.ArrangeGroup.Controls.Add(this.GroupDropDown);
			this.ArrangeGroup.Controls.Add(this.RotateDropDown);
			this.ArrangeGroup.DialogLauncherButtonVisible = false;
			this.ArrangeGroup.Id = "9f21572c-bd7b-4081-8bc3-a957245ab4b9";
			this.ArrangeGroup.KeyTip = "ZA";
			this.ArrangeGroup.Location = new System.Drawing.Point(649, 3);
			this.ArrangeGroup.Name = "ArrangeGroup";
			this.ArrangeGroup.Size = new System.Drawing.Size(224, 0);
			this.ArrangeGroup.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.BringToFront_Small)});
			this.ArrangeGroup.TabIndex = 6;
			this.ArrangeGroup.Text = "Arrange";
			this.PageLayoutPositionGallery.CommandName = "Position";
			SampleRibbon.SetGalleryItemHeightMeasurementMode(this.PageLayoutPositionGallery, GalleryItemHeightMeasurementMode.AllItems);
			this.PageLayoutPositionGallery.Id = "024bbe4e-60f1-4f0d-9769-4be57c387cb3";
			this.PageLayoutPositionGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
			this.PageLayoutPositionGallery.ItemCategories.AddRange(new GalleryItemCategory[] {
            new GalleryItemCategory("In Line with Text", "In Line with Text", false, true, null),
            new GalleryItemCategory("With Text Wrapping", "With Text Wrapping", false, true, null)});
			this.PageLayoutPositionGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.PageLayoutPositionGallery.ItemContentPadding = new System.Windows.Forms.Padding(0);
			this.PageLayoutPositionGallery.ItemHeight = 54;
			this.PageLayoutPositionGallery.Items.AddRange(new object[] {
            new GalleryItem(Resources.InLineWithText, null, "In Line with Text", "In Line with Text"),
            new GalleryItem(Resources.WithTextWrapping1, null, "Postion in Top Left with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping2, null, "Postion in Top Center with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping3, null, "Postion in Top Right with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping4, null, "Postion in Middle Left with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping5, null, "Postion in Middle Center with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping6, null, "Postion in Middle Right with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping7, null, "Postion in Bottom Left with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping8, null, "Postion in Bottom Center with Square Text Wrapping", "With Text Wrapping"),
            new GalleryItem(Resources.WithTextWrapping9, null, "Postion in Bottom Right with Square Text Wrapping", "With Text Wrapping")});
			this.PageLayoutPositionGallery.ItemWidth = 50;
			this.PageLayoutPositionGallery.KeyTip = "PO";
			this.PageLayoutPositionGallery.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Position_Large)});
			this.PageLayoutPositionGallery.Location = new System.Drawing.Point(4, 2);
			this.PageLayoutPositionGallery.Name = "PageLayoutPositionGallery";
			this.PageLayoutPositionGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.PageLayoutMoreLayoutOptionsButton});
			this.PageLayoutPositionGallery.Popup.PlacementMode = PopupPlacementMode.Right;
			this.PageLayoutPositionGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.PageLayoutPositionGallery.PopupMinimumItemsInRowCount = 3;
			this.PageLayoutPositionGallery.ScreenTip.Caption = "Object Position";
			this.PageLayoutPositionGallery.ScreenTip.Text = "Position the selected object on the page.\r\n\r\nText is automatically set to wrap a" +
				"round the object.";
			this.PageLayoutPositionGallery.Size = new System.Drawing.Size(43, 0);
			this.PageLayoutPositionGallery.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Position_Small)});
			this.PageLayoutPositionGallery.TabIndex = 7;
			this.PageLayoutPositionGallery.Text = "Position";
			this.PageLayoutMoreLayoutOptionsButton.CommandName = "MoreLayoutOptions";
			this.PageLayoutMoreLayoutOptionsButton.Id = "9aa3c8da-297f-4316-8dbb-3a8bab887e78";
			this.PageLayoutMoreLayoutOptionsButton.KeyTip = "L";
			this.PageLayoutMoreLayoutOptionsButton.Location = new System.Drawing.Point(0, 0);
			this.PageLayoutMoreLayoutOptionsButton.Name = "PageLayoutMoreLayoutOptionsButton";
			this.PageLayoutMoreLayoutOptionsButton.Size = new System.Drawing.Size(0, 23);
			this.PageLayoutMoreLayoutOptionsButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.MoreLayoutOptions_Small)});
			this.PageLayoutMoreLayoutOptionsButton.TabIndex = 3;
			this.PageLayoutMoreLayoutOptionsButton.Text = "More &Layout Options...";
			this.BringToFrontSplitButton.ButtonScreenTip.Caption = "Bring to Front";
			this.BringToFrontSplitButton.ButtonScreenTip.Text = "Bring the selected object in front of all other objects so that no part of it is" +
				" hidden behind another object.";
			this.BringToFrontSplitButton.CommandName = "BringToFront";
			this.BringToFrontSplitButton.DropDownKeyTip = "AF";
			this.BringToFrontSplitButton.DropDownScreenTip.Caption = "Bring to Front";
			this.BringToFrontSplitButton.DropDownScreenTip.Text = "Click here to bring the selected object forward one level or to the front of all" +
				" objects.";
			this.BringToFrontSplitButton.Id = "77717d9c-a549-4409-855b-97ab96e009f4";
			this.BringToFrontSplitButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.BringToFrontSplitButton.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.BringToFront_Large)});
			this.ArrangeGroup.SetLayoutGroupName(this.BringToFrontSplitButton, "Arrange 1");
			this.BringToFrontSplitButton.Location = new System.Drawing.Point(49, 2);
			this.BringToFrontSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.BringToFrontSplitButton.Name = "BringToFrontSplitButton";
			this.BringToFrontSplitButton.Popup = this.popupMenu47;
			this.BringToFrontSplitButton.Size = new System.Drawing.Size(83, 0);
			this.BringToFrontSplitButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.BringToFront_Small)});
			this.BringToFrontSplitButton.TabIndex = 1;
			this.BringToFrontSplitButton.Text = "Bring to Front";
			this.SendToBackSplitButton.ButtonScreenTip.Caption = "Send to Back";
			this.SendToBackSplitButton.ButtonScreenTip.Text = "Send the selected object behind all other objects.";
			this.SendToBackSplitButton.CommandName = "SendToBack";
			this.SendToBackSplitButton.DropDownKeyTip = "AE";
			this.SendToBackSplitButton.DropDownScreenTip.Caption = "Send to Back";
			this.SendToBackSplitButton.DropDownScreenTip.Text = "Click here to send the selected object back one level or to the back of all obje" +
				"cts.";
			this.SendToBackSplitButton.Id = "39b73490-342e-451c-a35c-64f682f34fc5";
			this.SendToBackSplitButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.SendToBackSplitButton.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.SendToBack_Large)});
			this.ArrangeGroup.SetLayoutGroupName(this.SendToBackSplitButton, "Arrange 1");
			this.SendToBackSplitButton.Location = new System.Drawing.Point(134, 2);
			this.SendToBackSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.SendToBackSplitButton.Name = "SendToBackSplitButton";
			this.SendToBackSplitButton.Popup = this.popupMenu46;
			this.SendToBackSplitButton.Size = new System.Drawing.Size(85, 0);
			this.SendToBackSplitButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.SendToBack_Small)});
			this.SendToBackSplitButton.TabIndex = 2;
			this.SendToBackSplitButton.Text = "Send to Back";
			this.TextWrappingDropDown.CommandName = "TextWrapping";
			this.TextWrappingDropDown.Id = "7bb59379-e469-41ac-a8b0-a89a2ab70896";
			this.TextWrappingDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.TextWrappingDropDown.KeyTip = "TW";
			this.TextWrappingDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.TextWrapping_Large)});
			this.ArrangeGroup.SetLayoutGroupName(this.TextWrappingDropDown, "Arrange 1");
			this.TextWrappingDropDown.Location = new System.Drawing.Point(221, 2);
			this.TextWrappingDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TextWrappingDropDown.Name = "TextWrappingDropDown";
			this.TextWrappingDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.TextWrappingDropDown.Popup = this.popupMenu45;
			this.TextWrappingDropDown.ScreenTip.Caption = "Text Wrapping";
			this.TextWrappingDropDown.ScreenTip.Image = Resources.TextWrapping_ScreenTip;
			this.TextWrappingDropDown.ScreenTip.Text = "Change the way text wraps around the selected object.\r\n\r\nTo configure the object" +
				" so that it moves along with the text around it, select \"In Line With Text.\"";
			this.TextWrappingDropDown.Size = new System.Drawing.Size(87, 0);
			this.TextWrappingDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.TextWrapping_Small)});
			this.TextWrappingDropDown.TabIndex = 3;
			this.TextWrappingDropDown.Text = "Text Wrapping";
			this.AlignDropDown.CommandName = "Align";
			this.AlignDropDown.Id = "0cd662a3-b535-42b3-8af3-4e2516446d9d";
			this.AlignDropDown.KeyTip = "AA";
			this.AlignDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Align_Large)});
			this.ArrangeGroup.SetLayoutGroupName(this.AlignDropDown, "Arrange 1");
			this.AlignDropDown.Location = new System.Drawing.Point(310, 2);
			this.AlignDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AlignDropDown.Name = "AlignDropDown";
			this.AlignDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.AlignDropDown.Popup = this.popupMenu44;
			this.AlignDropDown.ScreenTip.Caption = "Align";
			this.AlignDropDown.ScreenTip.Text = "Align the edges of multiple selected objects.\r\n\r\nYou can also center them or dis" +
				"tribute them evenly across the page.";
			this.AlignDropDown.Size = new System.Drawing.Size(40, 0);
			this.AlignDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Align_Small)});
			this.AlignDropDown.TabIndex = 4;
			this.AlignDropDown.Text = "Align";
			this.GroupDropDown.CommandName = "Group";
			this.GroupDropDown.Id = "ae55fb74-2ed5-42a3-bc40-a8250284714c";
			this.GroupDropDown.KeyTip = "AG";
			this.GroupDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Group_Large)});
			this.ArrangeGroup.SetLayoutGroupName(this.GroupDropDown, "Arrange 1");
			this.GroupDropDown.Location = new System.Drawing.Point(352, 2);
			this.GroupDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.GroupDropDown.Name = "GroupDropDown";
			this.GroupDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.GroupDropDown.Popup = this.popupMenu43;
			this.GroupDropDown.ScreenTip.Caption = "Group";
			this.GroupDropDown.ScreenTip.Text = "Group objects together so that they can be treated like a single object.";
			this.GroupDropDown.Size = new System.Drawing.Size(46, 0);
			this.GroupDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Group_Small)});
			this.GroupDropDown.TabIndex = 6;
			this.GroupDropDown.Text = "Group";
			this.RotateDropDown.CommandName = "Rotate";
			this.RotateDropDown.Id = "88fba5fc-b7b6-463a-8781-7c853c8c3ae4";
			this.RotateDropDown.KeyTip = "AY";
			this.RotateDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Rotate_Large)});
			this.ArrangeGroup.SetLayoutGroupName(this.RotateDropDown, "Arrange 1");
			this.RotateDropDown.Location = new System.Drawing.Point(400, 2);
			this.RotateDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.RotateDropDown.Name = "RotateDropDown";
			this.RotateDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.RotateDropDown.Popup = this.popupMenu42;
			this.RotateDropDown.ScreenTip.Caption = "Rotate";
			this.RotateDropDown.ScreenTip.Text = "Rotate or flip the selected object.";
			this.RotateDropDown.Size = new System.Drawing.Size(49, 0);
			this.RotateDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Rotate_Small)});
			this.RotateDropDown.TabIndex = 5;
			this.RotateDropDown.Text = "Rotate";
			this.ReferencesTabPage.Controls.Add(this.TableOfContentsGroup);
			this.ReferencesTabPage.Controls.Add(this.FootnotesGroup);
			this.ReferencesTabPage.Controls.Add(this.CitationsBibliographyGroup);
			this.ReferencesTabPage.Controls.Add(this.CaptionsGroup);
			this.ReferencesTabPage.Controls.Add(this.IndexGroup);
			this.ReferencesTabPage.Controls.Add(this.TableOfAuthoritiesGroup);
			this.ReferencesTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
			this.ReferencesTabPage.Id = "b547147f-c2ce-4ec2-acd9-34acca68511e";
			this.ReferencesTabPage.KeyTip = "S";
			this.ReferencesTabPage.Location = new System.Drawing.Point(0, 0);
			this.ReferencesTabPage.Name = "ReferencesTabPage";
			this.ReferencesTabPage.Size = new System.Drawing.Size(741, 95);
			this.ReferencesTabPage.TabIndex = 0;
			this.ReferencesTabPage.Text = "References";
			this.TableOfContentsGroup.Controls.Add(this.TableOfContentsDropDown);
			this.TableOfContentsGroup.Controls.Add(this.AddTextDropDown);
			this.TableOfContentsGroup.Controls.Add(this.UpdateTableButton);
			this.TableOfContentsGroup.DialogLauncherButtonEnabled = false;
			this.TableOfContentsGroup.DialogLauncherButtonVisible = false;
			this.TableOfContentsGroup.Id = "073916fb-321a-442e-9fff-d282c29d1c99";
			this.TableOfContentsGroup.KeyTip = "ZC";
			this.TableOfContentsGroup.Location = new System.Drawing.Point(4, 3);
			this.TableOfContentsGroup.Name = "TableOfContentsGroup";
			this.TableOfContentsGroup.Size = new System.Drawing.Size(96, 0);
			this.TableOfContentsGroup.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.TableOfContents_Small)});
			this.TableOfContentsGroup.TabIndex = 0;
			this.TableOfContentsGroup.Text = "Table of Contents";
			this.TableOfContentsDropDown.CommandName = "TableOfContents";
			this.TableOfContentsGroup.SetFlowBreak(this.TableOfContentsDropDown, true);
			this.TableOfContentsDropDown.Id = "1b929c3b-39fb-4152-bd24-2c559e4d58ad";
			this.TableOfContentsDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.TableOfContentsDropDown.KeyTip = "T";
			this.TableOfContentsDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.TableOfContents_Large)});
			this.TableOfContentsDropDown.Location = new System.Drawing.Point(4, 2);
			this.TableOfContentsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TableOfContentsDropDown.Name = "TableOfContentsDropDown";
			this.TableOfContentsDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			this.TableOfContentsDropDown.Popup = this.popupMenu28;
			this.TableOfContentsDropDown.ScreenTip.Caption = "Table of Contents";
			this.TableOfContentsDropDown.ScreenTip.Text = "Add a Table of Contents to the document.\r\n\r\nOnce you have added a Table of Conten" +
				"ts, click the Add Text button to add entries to the table.";
			this.TableOfContentsDropDown.Size = new System.Drawing.Size(56, 0);
			this.TableOfContentsDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.TableOfContents_Small)});
			this.TableOfContentsDropDown.TabIndex = 0;
			this.TableOfContentsDropDown.Text = "Table of Contents";
			this.popupMenu28.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfTableOfContentsButton,
            this.Item2OfTableOfContentsButton,
            this.Item3OfTableOfContentsButton});
			this.popupMenu28.PlacementMode = PopupPlacementMode.Right;
			this.popupMenu28.Size = new System.Drawing.Size(100, 100);
			this.Item1OfTableOfContentsButton.Id = "4a5d9615-d12c-40f5-83f0-d7ad1dca72a2";
			this.Item1OfTableOfContentsButton.KeyTip = "1";
			this.Item1OfTableOfContentsButton.Location = new System.Drawing.Point(2, 2);
		}
	}
}
