/*
 * Fills ribbon galleries, popup menus and groups with items, images, key tips and positions.
 */
namespace Elegant.Ui.Samples.RibbonUISample {
	using System.Drawing;
	using System.Windows.Forms;

	using Elegant.Ui;

	public partial class MainForm : Form {
		private void InitializeComponentPart11() {
			StyleGallery.Items.AddRange(
				new object[] {
					new GalleryItem(Properties.Resources.Normal_LargeOfGallery, null, "Normal", null),
					new GalleryItem(Properties.Resources.NoSpacing_Large, null, "No Spacing", null),
					new GalleryItem(Properties.Resources.Heading1_Large, null, "Heading 1", null),
					new GalleryItem(Properties.Resources.Heading2_Large, null, "Heading 2", null),
					new GalleryItem(Properties.Resources.Heading3_Large, null, "Heading 3", null),
					new GalleryItem(Properties.Resources.Heading4_Large, null, "Heading 4", null),
					new GalleryItem(Properties.Resources.Heading5_Large, null, "Heading 5", null),
					new GalleryItem(Properties.Resources.Heading6_Large, null, "Heading 6", null),
					new GalleryItem(Properties.Resources.Heading7_Large, null, "Heading 7", null),
					new GalleryItem(Properties.Resources.Heading8_Large, null, "Heading 8", null),
					new GalleryItem(Properties.Resources.Heading9_Large, null, "Heading 9", null),
					new GalleryItem(Properties.Resources.Title_Large, null, "Title", null),
					new GalleryItem(Properties.Resources.Subtitle_Large, null, "Subtitle", null),
					new GalleryItem(Properties.Resources.SubtleEm_Large, null, "Subtle Emphasis", null),
					new GalleryItem(Properties.Resources.Emphasis_Large, null, "Emphasis", null),
					new GalleryItem(Properties.Resources.IntenseE_Large, null, "Intense Emphasis", null),
					new GalleryItem(Properties.Resources.Strong_Large, null, "Strong", null),
					new GalleryItem(Properties.Resources.Quote_Large, null, "Quote", null),
					new GalleryItem(Properties.Resources.IntenseQ_Large, null, "Intense Quote", null),
					new GalleryItem(Properties.Resources.SubtleRef_Large, null, "Subatle Reference", null),
					new GalleryItem(Properties.Resources.IntenseR_Large, null, "Intense Reference", null),
					new GalleryItem(Properties.Resources.BookTitle_Large, null, "Book Title", null),
					new GalleryItem(Properties.Resources.ListPara_Large, null, "List Para", null),
					new GalleryItem(Properties.Resources.Caption_Large, null, "Caption", null)});
			this.StyleGallery.ItemWidth = 72;
			this.StyleGallery.KeyTip = "L";
			this.StyleGallery.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.QuickStyles_Large)});
			this.StyleGallery.Location = new System.Drawing.Point(4, 5);
			this.StyleGallery.MaximumItemsInRowCount = 5;
			this.StyleGallery.Name = "StyleGallery";
			this.StyleGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
														this.SaveSelectionAsNewQuickStyleButton,
														this.ClearFormattingButton,
														this.ApplyStylesButton});
			this.StyleGallery.Popup.PlacementMode = PopupPlacementMode.MinimalOverlap;
			this.StyleGallery.Popup.Size = new Size(100, 100);
			this.StyleGallery.PopupMinimumItemsInRowCount = 5;
			this.StyleGallery.ScreenTip.Caption = "Quick Styles";
			this.StyleGallery.ScreenTip.Text = "Format titles, quotes, and other text using this gallery of styles.";
			this.StyleGallery.Size = new System.Drawing.Size(235, 60);
			this.StyleGallery.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.Styles_Small)});
			this.StyleGallery.TabIndex = 0;
			this.StyleGallery.Text = "Quick Styles";
			this.ClearFormattingButton.Id = "b9438788-464d-4530-a536-636f86dba80d";
			this.ClearFormattingButton.KeyTip = "C";
			this.ClearFormattingButton.Location = new System.Drawing.Point(0, 23);
			this.ClearFormattingButton.Name = "ClearFormattingButton";
			this.ClearFormattingButton.ScreenTip.Caption = "Clear Formatting";
			this.ClearFormattingButton.ScreenTip.Text = "Clear all the formatting from the selection, leaving only the plain text.";
			this.ClearFormattingButton.Size = new System.Drawing.Size(0, 23);
			this.ClearFormattingButton.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ClearFormatting_Small)});
			this.ClearFormattingButton.TabIndex = 4;
			this.ClearFormattingButton.Text = "&Clear Formatting";
			this.ApplyStylesButton.Id = "6d8dec7a-444e-4c67-948c-57865a9b677a";
			this.ApplyStylesButton.KeyTip = "A";
			this.ApplyStylesButton.Location = new System.Drawing.Point(0, 46);
			this.ApplyStylesButton.Name = "ApplyStylesButton";
			this.ApplyStylesButton.ScreenTip.Caption = "Apply Styles (Ctrl+Shift+S)";
			this.ApplyStylesButton.ScreenTip.Text = "Open the Apply Styles window so that you can quickly type the name of the style" +
				" you want to use, or select it from a simple list.";
			this.ApplyStylesButton.Size = new System.Drawing.Size(0, 23);
			this.ApplyStylesButton.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Default", Properties.Resources.ClearFormatting_Small),
					new ControlImage("Normal", Properties.Resources.ApplyStyle_Small)});
			this.ApplyStylesButton.TabIndex = 5;
			this.ApplyStylesButton.Text = "&Apply Styles...";
			this.ChangeStylesDropDown.Id = "e55e2bca-d4a8-4e06-b15a-c9e8ba43730b";
			this.ChangeStylesDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.ChangeStylesDropDown.KeyTip = "GS";
			this.ChangeStylesDropDown.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ChangeStyles_Large)});
			this.ChangeStylesDropDown.Location = new System.Drawing.Point(241, 2);
			this.ChangeStylesDropDown.Name = "ChangeStylesDropDown";
			this.ChangeStylesDropDown.Popup = this.popupMenu62;
			this.ChangeStylesDropDown.ScreenTip.Caption = "Change Styles";
			this.ChangeStylesDropDown.ScreenTip.Text = "Change the set of styles, colors, and fonts used in this document.";
			this.ChangeStylesDropDown.Size = new System.Drawing.Size(43, 66);
			this.ChangeStylesDropDown.TabIndex = 1;
			this.ChangeStylesDropDown.Text = "Change Styles";
			this.popupMenu62.Items.AddRange(new System.Windows.Forms.Control[] {
														 this.StyleSetDropDown,
														 this.ColorsOfChangeStylesDropDown,
														 this.FontsOfChangeStylesDropDown,
														 this.separator22,
														 this.SetAsDefaultButton});
			this.popupMenu62.PlacementMode = PopupPlacementMode.MinimalOverlap;
			this.popupMenu62.Size = new Size(100, 100);
			this.StyleSetDropDown.Id = "d38cad42-07a2-4f2f-90bd-53b8d6f5fff4";
			this.StyleSetDropDown.KeyTip = "Y";
			this.StyleSetDropDown.Location = new System.Drawing.Point(2, 2);
			this.StyleSetDropDown.Name = "StyleSetDropDown";
			this.StyleSetDropDown.Popup = this.popupMenu63;
			this.StyleSetDropDown.Size = new System.Drawing.Size(138, 21);
			this.StyleSetDropDown.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.StyleSet_Small)});
			this.StyleSetDropDown.TabIndex = 3;
			this.StyleSetDropDown.Text = "St&yle Set";
			this.StyleSetDropDown.TogglePopupByClickWhenOpen = false;
			this.popupMenu63.Items.AddRange(new System.Windows.Forms.Control[] {
														 this.DefaultBlackAndWhiteButton,
														 this.DistinctiveButton,
														 this.ElegantButton,
														 this.FancyButton,
														 this.FormalButton,
														 this.ManuscriptButton,
														 this.ModernButton,
														 this.SimpleButton,
														 this.TraditionalButton,
														 this.Word2003Button,
														 this.Word2007Button,
														 this.separator23,
														 this.ResetToQuickStylesFromTemplateButton,
														 this.ResetDocumentQuickStylesButton,
														 this.SaveAsQuickStyleSetButton});
			this.popupMenu63.PlacementMode = PopupPlacementMode.RightOrTop;
			this.popupMenu63.Size = new Size(100, 100);
			this.DefaultBlackAndWhiteButton.Id = "bd5887c0-2948-4013-ab08-74972f139673";
			this.DefaultBlackAndWhiteButton.Location = new System.Drawing.Point(2, 2);
			this.DefaultBlackAndWhiteButton.Name = "DefaultBlackAndWhiteButton";
			this.DefaultBlackAndWhiteButton.Size = new System.Drawing.Size(233, 21);
			this.DefaultBlackAndWhiteButton.TabIndex = 3;
			this.DefaultBlackAndWhiteButton.Text = "Default (Black and White)";
			this.DistinctiveButton.Id = "1e1f74a6-fbc4-42a9-b2f0-fe498b839bc4";
			this.DistinctiveButton.Location = new System.Drawing.Point(2, 23);
			this.DistinctiveButton.Name = "DistinctiveButton";
			this.DistinctiveButton.Size = new System.Drawing.Size(233, 21);
			this.DistinctiveButton.TabIndex = 4;
			this.DistinctiveButton.Text = "Distinctive";
			this.ElegantButton.Id = "9d78477d-91de-413a-b7ac-29fed550d43c";
			this.ElegantButton.Location = new System.Drawing.Point(2, 44);
			this.ElegantButton.Name = "ElegantButton";
			this.ElegantButton.Size = new System.Drawing.Size(233, 21);
			this.ElegantButton.TabIndex = 5;
			this.ElegantButton.Text = "Elegant";
			this.FancyButton.Id = "8672aded-7e29-4d99-ad33-6de591df98ff";
			this.FancyButton.Location = new System.Drawing.Point(2, 65);
			this.FancyButton.Name = "FancyButton";
			this.FancyButton.Size = new System.Drawing.Size(233, 21);
			this.FancyButton.TabIndex = 6;
			this.FancyButton.Text = "Fancy";
			this.FormalButton.Id = "b26d283b-294f-4504-9495-8d42c0cacbf3";
			this.FormalButton.Location = new System.Drawing.Point(2, 86);
			this.FormalButton.Name = "FormalButton";
			this.FormalButton.Size = new System.Drawing.Size(233, 21);
			this.FormalButton.TabIndex = 7;
			this.FormalButton.Text = "Formal";
			this.ManuscriptButton.Id = "fff6076e-a4d1-4721-947f-f072e2944ba3";
			this.ManuscriptButton.Location = new System.Drawing.Point(2, 107);
			this.ManuscriptButton.Name = "ManuscriptButton";
			this.ManuscriptButton.Size = new System.Drawing.Size(233, 21);
			this.ManuscriptButton.TabIndex = 8;
			this.ManuscriptButton.Text = "Manuscript";
			this.ModernButton.Id = "b815a003-d2a1-41f7-8eed-3e31b61fab22";
			this.ModernButton.Location = new System.Drawing.Point(2, 128);
			this.ModernButton.Name = "ModernButton";
			this.ModernButton.Size = new System.Drawing.Size(233, 21);
			this.ModernButton.TabIndex = 9;
			this.ModernButton.Text = "Modern";
			this.SimpleButton.Id = "af9ca290-10e6-4ae6-b882-def44ed938f4";
			this.SimpleButton.Location = new System.Drawing.Point(2, 149);
			this.SimpleButton.Name = "SimpleButton";
			this.SimpleButton.Size = new System.Drawing.Size(233, 21);
			this.SimpleButton.TabIndex = 10;
			this.SimpleButton.Text = "Simple";
			this.TraditionalButton.Id = "edd6a576-96d0-4b2c-8752-dfd7be3db425";
			this.TraditionalButton.Location = new System.Drawing.Point(2, 170);
			this.TraditionalButton.Name = "TraditionalButton";
			this.TraditionalButton.Size = new System.Drawing.Size(233, 21);
			this.TraditionalButton.TabIndex = 11;
			this.TraditionalButton.Text = "Traditional";
			this.Word2003Button.Id = "d123a319-e351-488f-8e69-fa7efadeba81";
			this.Word2003Button.Location = new System.Drawing.Point(2, 191);
			this.Word2003Button.Name = "Word2003Button";
			this.Word2003Button.Size = new System.Drawing.Size(233, 21);
			this.Word2003Button.TabIndex = 12;
			this.Word2003Button.Text = "Word 2003";
			this.Word2007Button.Id = "12772b1e-569e-41ba-8d6a-a788e7a3daf1";
			this.Word2007Button.Location = new System.Drawing.Point(2, 212);
			this.Word2007Button.Name = "Word2007Button";
			this.Word2007Button.Size = new System.Drawing.Size(233, 21);
			this.Word2007Button.TabIndex = 13;
			this.Word2007Button.Text = "Word 2007";
			this.separator23.Id = "92866a91-9255-4c93-9145-167a1944121d";
			this.separator23.Location = new System.Drawing.Point(2, 233);
			this.separator23.Name = "separator23";
			this.separator23.Orientation = SeparatorOrientation.Vertical;
			this.separator23.Size = new System.Drawing.Size(233, 5);
			this.separator23.TabIndex = 14;
			this.separator23.Text = "separator23";
			this.ResetToQuickStylesFromTemplateButton.Id = "2ca4304b-1ff4-4eb6-9317-97a850c051d1";
			this.ResetToQuickStylesFromTemplateButton.KeyTip = "R";
			this.ResetToQuickStylesFromTemplateButton.Location = new System.Drawing.Point(2, 238);
			this.ResetToQuickStylesFromTemplateButton.Name = "ResetToQuickStylesFromTemplateButton";
			this.ResetToQuickStylesFromTemplateButton.ScreenTip.Text = "Reset to Quick Styles from Template";
			this.ResetToQuickStylesFromTemplateButton.Size = new System.Drawing.Size(233, 21);
			this.ResetToQuickStylesFromTemplateButton.TabIndex = 15;
			this.ResetToQuickStylesFromTemplateButton.Text = "&Reset to Quick Styles from Template";
			this.ResetDocumentQuickStylesButton.Id = "03666596-abda-43b7-84c7-15931aea0763";
			this.ResetDocumentQuickStylesButton.KeyTip = "D";
			this.ResetDocumentQuickStylesButton.Location = new System.Drawing.Point(2, 259);
			this.ResetDocumentQuickStylesButton.Name = "ResetDocumentQuickStylesButton";
			this.ResetDocumentQuickStylesButton.ScreenTip.Text = "Reset Document Quick Styles";
			this.ResetDocumentQuickStylesButton.Size = new System.Drawing.Size(233, 21);
			this.ResetDocumentQuickStylesButton.TabIndex = 16;
			this.ResetDocumentQuickStylesButton.Text = "Reset &Document Quick Styles";
			this.SaveAsQuickStyleSetButton.Id = "c01aa089-d8bc-460b-9c24-e86fa5251d45";
			this.SaveAsQuickStyleSetButton.KeyTip = "Q";
			this.SaveAsQuickStyleSetButton.Location = new System.Drawing.Point(2, 280);
			this.SaveAsQuickStyleSetButton.Name = "SaveAsQuickStyleSetButton";
			this.SaveAsQuickStyleSetButton.ScreenTip.Text = "Save as Quick Style Set...";
			this.SaveAsQuickStyleSetButton.Size = new System.Drawing.Size(233, 21);
			this.SaveAsQuickStyleSetButton.TabIndex = 17;
			this.SaveAsQuickStyleSetButton.Text = "Save as &Quick Style Set...";
			this.ColorsOfChangeStylesDropDown.Enabled = false;
			this.ColorsOfChangeStylesDropDown.Id = "d1b812a0-e68d-4a28-bb5b-8b4eb7381df2";
			this.ColorsOfChangeStylesDropDown.KeyTip = "C";
			this.ColorsOfChangeStylesDropDown.Location = new System.Drawing.Point(2, 23);
			this.ColorsOfChangeStylesDropDown.Name = "ColorsOfChangeStylesDropDown";
			this.ColorsOfChangeStylesDropDown.Size = new System.Drawing.Size(138, 21);
			this.ColorsOfChangeStylesDropDown.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.Colors_Small)});
			this.ColorsOfChangeStylesDropDown.TabIndex = 4;
			this.ColorsOfChangeStylesDropDown.Text = "&Colors";
			this.ColorsOfChangeStylesDropDown.TogglePopupByClickWhenOpen = false;
			this.FontsOfChangeStylesDropDown.Enabled = false;
			this.FontsOfChangeStylesDropDown.Id = "8ce674b3-1a72-4698-aacc-3f3c7bc32735";
			this.FontsOfChangeStylesDropDown.KeyTip = "F";
			this.FontsOfChangeStylesDropDown.Location = new System.Drawing.Point(2, 44);
			this.FontsOfChangeStylesDropDown.Name = "FontsOfChangeStylesDropDown";
			this.FontsOfChangeStylesDropDown.Size = new System.Drawing.Size(138, 21);
			this.FontsOfChangeStylesDropDown.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.Fonts_Small)});
			this.FontsOfChangeStylesDropDown.TabIndex = 5;
			this.FontsOfChangeStylesDropDown.Text = "&Fonts";
			this.FontsOfChangeStylesDropDown.TogglePopupByClickWhenOpen = false;
			this.separator22.Id = "1daed19f-ac09-43f1-abd9-6741f91fcf4a";
			this.separator22.Location = new System.Drawing.Point(2, 65);
			this.separator22.Name = "separator22";
			this.separator22.Orientation = SeparatorOrientation.Vertical;
			this.separator22.Size = new System.Drawing.Size(138, 5);
			this.separator22.TabIndex = 6;
			this.separator22.Text = "separator22";
			this.SetAsDefaultButton.Id = "2e1e7665-214f-42f4-b36d-6048cf3d584b";
			this.SetAsDefaultButton.KeyTip = "S";
			this.SetAsDefaultButton.Location = new System.Drawing.Point(2, 70);
			this.SetAsDefaultButton.Name = "SetAsDefaultButton";
			this.SetAsDefaultButton.ScreenTip.Text = "Set the current style set and theme as the default used when you create a new do" +
				"cument. The font, color, and effects from the theme are saved in the current doc" +
				"ument template.";
			this.SetAsDefaultButton.Size = new System.Drawing.Size(138, 21);
			this.SetAsDefaultButton.TabIndex = 7;
			this.SetAsDefaultButton.Text = "&Set As Default";
			this.MessageBarCheckBox.CommandName = "MessageBar";
			this.MessageBarCheckBox.Enabled = false;
			this.MessageBarCheckBox.Id = "53a1871e-c33d-441c-af63-a4203c2f8656";
			this.MessageBarCheckBox.KeyTip = "D";
			this.MessageBarCheckBox.Location = new System.Drawing.Point(113, 2);
			this.MessageBarCheckBox.Margin = new Padding(1, 0, 1, 0);
			this.MessageBarCheckBox.Name = "MessageBarCheckBox";
			this.MessageBarCheckBox.Padding = new Padding(1, 3, 2, 3);
			this.MessageBarCheckBox.ScreenTip.Caption = "Message Bar";
			this.MessageBarCheckBox.ScreenTip.Text = "Open the Message Bar to complete any required actions on the document.";
			this.MessageBarCheckBox.Size = new System.Drawing.Size(82, 0);
			this.MessageBarCheckBox.TabIndex = 2;
			this.MessageBarCheckBox.Text = "Message Bar";
			this.ArrangeAllButton.CommandName = "ArrangeAll";
			this.ArrangeAllButton.Id = "993cb15d-47df-482d-b80e-fd3c7ac96084";
			this.ArrangeAllButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ArrangeAllButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ArrangeAllButton.KeyTip = "A";
			this.ArrangeAllButton.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_WINDOW_ARRANGE_ALL_LARGE)});
			this.ArrangeAllButton.Location = new System.Drawing.Point(86, 2);
			this.ArrangeAllButton.Margin = new Padding(1, 0, 1, 0);
			this.ArrangeAllButton.Name = "ArrangeAllButton";
			this.ArrangeAllButton.Padding = new Padding(3);
			this.ArrangeAllButton.ScreenTip.Caption = "Arrange All";
			this.ArrangeAllButton.ScreenTip.Text = "Title all open program windows side-by-side on the screen.";
			this.ArrangeAllButton.Size = new System.Drawing.Size(60, 0);
			this.ArrangeAllButton.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_WINDOW_ARRANGE_ALL_SMALL)});
			this.ArrangeAllButton.TabIndex = 1;
			this.ArrangeAllButton.Text = "Arrange All";
			this.ThumbnailsCheckBox.CommandName = "Thumbnails";
			this.ThumbnailsCheckBox.Id = "eedba2ae-bb9e-429b-9539-4fce16fb4a61";
			this.ThumbnailsCheckBox.KeyTip = "H";
			this.ThumbnailsCheckBox.Location = new System.Drawing.Point(292, 2);
			this.ThumbnailsCheckBox.Margin = new Padding(1, 0, 1, 0);
			this.ThumbnailsCheckBox.Name = "ThumbnailsCheckBox";
			this.ThumbnailsCheckBox.Padding = new Padding(1, 3, 2, 3);
			this.ThumbnailsCheckBox.ScreenTip.Caption = "Thumbnails";
			this.ThumbnailsCheckBox.ScreenTip.Text = "Open the Thumbnails pane, which you can use to navigate a long document through " +
				"small pictures of each page.";
			this.ThumbnailsCheckBox.Size = new System.Drawing.Size(74, 0);
			this.ThumbnailsCheckBox.TabIndex = 4;
			this.ThumbnailsCheckBox.Text = "Thumbnails";
			this.GridlinesCheckBox.CommandName = "Gridlines";
			this.GridlinesCheckBox.Id = "dff9900e-1e98-4e47-90f1-966c9a76ccc5";
			this.GridlinesCheckBox.KeyTip = "G";
			this.GridlinesCheckBox.Location = new System.Drawing.Point(51, 2);
			this.GridlinesCheckBox.Margin = new Padding(1, 0, 1, 0);
			this.GridlinesCheckBox.Name = "GridlinesCheckBox";
			this.GridlinesCheckBox.Padding = new Padding(1, 3, 2, 3);
			this.GridlinesCheckBox.ScreenTip.Caption = "Gridlines";
			this.GridlinesCheckBox.ScreenTip.Text = "Turn on gridlines to which you can align objects in the document.";
			this.GridlinesCheckBox.Size = new System.Drawing.Size(60, 0);
			this.GridlinesCheckBox.TabIndex = 1;
			this.GridlinesCheckBox.Text = "Gridlines";
			this.ShowHideGroup.Controls.Add(this.RulerCheckBox);
			this.ShowHideGroup.Controls.Add(this.GridlinesCheckBox);
			this.ShowHideGroup.Controls.Add(this.MessageBarCheckBox);
			this.ShowHideGroup.Controls.Add(this.DocumentMapCheckBox);
			this.ShowHideGroup.Controls.Add(this.ThumbnailsCheckBox);
			this.ShowHideGroup.DialogLauncherButtonVisible = false;
			this.ShowHideGroup.Id = "870a9f54-b5ef-4f3f-97b1-7320c32be89f";
			this.ShowHideGroup.KeyTip = "ZS";
			this.ShowHideGroup.Location = new System.Drawing.Point(248, 3);
			this.ShowHideGroup.Name = "ShowHideGroup";
			this.ShowHideGroup.Size = new System.Drawing.Size(186, 0);
			this.ShowHideGroup.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ShowHideGroupIcon)});
			this.ShowHideGroup.TabIndex = 1;
			this.ShowHideGroup.Text = "Show/Hide";
			this.RulerCheckBox.Checked = true;
			this.RulerCheckBox.CheckState = System.Windows.Forms.CheckState.Checked;
			this.RulerCheckBox.CommandName = "Ruler";
			this.RulerCheckBox.Id = "99e23cb7-b1f5-4dd9-ac8d-1badeb7813e1";
			this.RulerCheckBox.KeyTip = "R";
			this.RulerCheckBox.Location = new System.Drawing.Point(4, 2);
			this.RulerCheckBox.Margin = new Padding(1, 0, 1, 0);
			this.RulerCheckBox.Name = "RulerCheckBox";
			this.RulerCheckBox.Padding = new Padding(1, 3, 2, 3);
			this.RulerCheckBox.ScreenTip.Caption = "View Ruler";
			this.RulerCheckBox.ScreenTip.Text = "View the rulers, used to measure and line up objects in the document.";
			this.RulerCheckBox.Size = new System.Drawing.Size(45, 0);
			this.RulerCheckBox.TabIndex = 0;
			this.RulerCheckBox.Text = "Ruler";
			this.DocumentMapCheckBox.CommandName = "DocumentMap";
			this.DocumentMapCheckBox.Id = "47a4b2a7-3a0b-4204-9d72-f69947f5858d";
			this.DocumentMapCheckBox.KeyTip = "M";
			this.DocumentMapCheckBox.Location = new System.Drawing.Point(197, 2);
			this.DocumentMapCheckBox.Margin = new Padding(1, 0, 1, 0);
			this.DocumentMapCheckBox.Name = "DocumentMapCheckBox";
			this.DocumentMapCheckBox.Padding = new Padding(1, 3, 2, 3);
			this.DocumentMapCheckBox.ScreenTip.Caption = "Document Map";
			this.DocumentMapCheckBox.ScreenTip.Text = "Open the Document Map, which allows you to navigate through a structural view of" +
				" the document.";
			this.DocumentMapCheckBox.Size = new System.Drawing.Size(93, 0);
			this.DocumentMapCheckBox.TabIndex = 3;
			this.DocumentMapCheckBox.Text = "Document Map";
			this.SplitButton.CommandName = "Split";
			this.SplitButton.Id = "a2ed90a4-bced-49b5-804a-2aa4102a03ea";
			this.SplitButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.SplitButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.SplitButton.KeyTip = "S";
			this.SplitButton.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_WINDOW_SPLIT_LARGE)});
			this.SplitButton.Location = new System.Drawing.Point(148, 2);
			this.SplitButton.Margin = new Padding(1, 0, 1, 0);
			this.SplitButton.Name = "SplitButton";
			this.SplitButton.Padding = new Padding(3);
			this.SplitButton.ScreenTip.Caption = "Split Window";
			this.SplitButton.ScreenTip.Text = "Split the current window into two parts so that you can view different sections" +
				" of the document at the same time.";
			this.SplitButton.Size = new System.Drawing.Size(29, 0);
			this.SplitButton.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_WINDOW_SPLIT_SMALL)});
			this.SplitButton.TabIndex = 2;
			this.SplitButton.Text = "Split";
			this.SwitchWindowsDropDown.Id = "e2d14a43-bae6-43b5-b18c-0e229f40a5be";
			this.SwitchWindowsDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.SwitchWindowsDropDown.KeyTip = "W";
			this.SwitchWindowsDropDown.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_WINDOW_SWITCH_LARGE)});
			this.SwitchWindowsDropDown.Location = new System.Drawing.Point(148, -42);
			this.SwitchWindowsDropDown.Margin = new Padding(1, 0, 1, 0);
			this.SwitchWindowsDropDown.Name = "SwitchWindowsDropDown";
			this.SwitchWindowsDropDown.Padding = new Padding(3, 4, 3, 2);
			this.SwitchWindowsDropDown.Popup = this.popupMenu17;
			this.SwitchWindowsDropDown.ScreenTip.Caption = "Switch Windows";
			this.SwitchWindowsDropDown.ScreenTip.Text = "Switch to a different currently open window.";
			this.SwitchWindowsDropDown.Size = new System.Drawing.Size(58, 0);
			this.SwitchWindowsDropDown.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.SwitchWindowsSmall)});
			this.SwitchWindowsDropDown.TabIndex = 6;
			this.SwitchWindowsDropDown.Text = "Switch Windows";
			this.popupMenu17.Items.AddRange(new System.Windows.Forms.Control[] {
														 this.toggleButton7,
														 this.toggleButton5,
														 this.toggleButton6});
			this.popupMenu17.PlacementMode = PopupPlacementMode.MinimalOverlap;
			this.popupMenu17.Size = new Size(100, 100);
			this.toggleButton7.Id = "316a8f66-6021-454c-a1d9-8f7fecc52f17";
			this.toggleButton7.KeyTip = "1";
			this.toggleButton7.Location = new System.Drawing.Point(2, 2);
			this.toggleButton7.Margin = new Padding(0);
			this.toggleButton7.Name = "toggleButton7";
			this.toggleButton7.Size = new System.Drawing.Size(104, 21);
			this.toggleButton7.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_WINDOW_NEW_SMALL)});
			this.toggleButton7.TabIndex = 6;
			this.toggleButton7.Text = "Window 1";
			this.toggleButton5.Id = "122faa77-0a40-4070-b548-8199ffb2fb33";
			this.toggleButton5.KeyTip = "2";
			this.toggleButton5.Location = new System.Drawing.Point(2, 23);
			this.toggleButton5.Margin = new Padding(0);
			this.toggleButton5.Name = "toggleButton5";
			this.toggleButton5.Pressed = true;
			this.toggleButton5.Size = new System.Drawing.Size(104, 21);
			this.toggleButton5.TabIndex = 4;
			this.toggleButton5.Text = "Window 2";
			this.toggleButton6.Id = "2abe82a5-393a-4c7e-9c30-81af35f1744d";
			this.toggleButton6.KeyTip = "3";
			this.toggleButton6.Location = new System.Drawing.Point(2, 44);
			this.toggleButton6.Margin = new Padding(0);
			this.toggleButton6.Name = "toggleButton6";
			this.toggleButton6.Size = new System.Drawing.Size(104, 21);
			this.toggleButton6.TabIndex = 5;
			this.toggleButton6.Text = "Window 3";
			this.PrintLayoutToggleButton.CommandName = "PrintLayout";
			this.PrintLayoutToggleButton.Id = "ad667619-f6f4-49f6-a743-93610354818b";
			this.PrintLayoutToggleButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.PrintLayoutToggleButton.KeyTip = "P";
			this.PrintLayoutToggleButton.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_DV_PRINT_LAYOUT_LARGE)});
			this.PrintLayoutToggleButton.Location = new System.Drawing.Point(4, 2);
			this.PrintLayoutToggleButton.Margin = new Padding(1, 0, 1, 0);
			this.PrintLayoutToggleButton.Name = "PrintLayoutToggleButton";
			this.PrintLayoutToggleButton.Padding = new Padding(2, 4, 2, 2);
			this.PrintLayoutToggleButton.RadioGroupName = "1";
			this.PrintLayoutToggleButton.ScreenTip.Caption = "Print Layout";
			this.PrintLayoutToggleButton.ScreenTip.Text = "View the document as it will appear on the printed page.";
			this.PrintLayoutToggleButton.Size = new System.Drawing.Size(42, 0);
			this.PrintLayoutToggleButton.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.PrintLayoutSmall)});
			this.PrintLayoutToggleButton.TabIndex = 0;
			this.PrintLayoutToggleButton.Text = "Print Layout";
			this.ChartButton.CommandName = "Chart";
			this.ChartButton.Id = "8a01f9aa-0daf-4240-b4c5-aa581a5bfb4f";
			this.ChartButton.KeyTip = "C";
			this.ChartButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.ID_INSERT_CHART_LARGE)});
			IllustrationsGroup.SetLayoutGroupName(this.ChartButton, "1");
			this.ChartButton.Location = new System.Drawing.Point(193, 2);
			this.ChartButton.Margin = new Padding(1, 0, 1, 0);
			this.ChartButton.Name = "ChartButton";
			this.ChartButton.Padding = new Padding(2, 4, 2, 2);
			this.ChartButton.ScreenTip.Caption = "Insert Chart";
			this.ChartButton.ScreenTip.Image = Properties.Resources.InsertChart_ScreenTip;
			this.ChartButton.ScreenTip.Text = "Insert a chart to illustrate and compare data.\r\n\r\nBar, Pie, Line, Area, and Surf" +
				"ace are some of the available types.";
			this.ChartButton.Size = new System.Drawing.Size(34, 0);
			this.ChartButton.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_INSERT_CHART_SMALL)});
			this.ChartButton.TabIndex = 7;
			this.ChartButton.Text = "Chart";
			this.InsertTabPage.Controls.Add(this.ShapesGroup);
			this.InsertTabPage.Controls.Add(this.PagesRibbonGroup);
			this.InsertTabPage.Controls.Add(this.TablesGroup);
			this.InsertTabPage.Controls.Add(this.IllustrationsGroup);
			this.InsertTabPage.Controls.Add(this.TextRibbonGroup);
			this.InsertTabPage.Controls.Add(this.SymbolsRibbonGroup);
			this.InsertTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
			this.InsertTabPage.Id = "73b5ced3-75ff-42d5-80a8-f865adb9151d";
			this.InsertTabPage.KeyTip = "N";
			this.InsertTabPage.Location = new System.Drawing.Point(0, 0);
			this.InsertTabPage.Name = "InsertTabPage";
			this.InsertTabPage.Size = new System.Drawing.Size(922, 101);
			this.InsertTabPage.TabIndex = 0;
			this.InsertTabPage.Text = "Insert";
			this.ShapesGroup.Controls.Add(this.ShapesDropDown);
			this.ShapesGroup.Controls.Add(this.ShapesGallery);
			this.ShapesGroup.DialogLauncherButtonVisible = false;
			this.ShapesGroup.Id = "b7745afd-450c-4306-af25-309d33184b4c";
			this.ShapesGroup.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
			this.ShapesGroup.KeyTip = "ZA";
			this.ShapesGroup.Location = new System.Drawing.Point(4, 3);
			this.ShapesGroup.Name = "ShapesGroup";
			this.ShapesGroup.Size = new System.Drawing.Size(95, 0);
			this.ShapesGroup.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_INSERT_SHAPES_SMALL)});
			this.ShapesGroup.TabIndex = 0;
			this.ShapesGroup.Text = "Shapes";
			this.ShapesDropDown.Id = "4424d4da-9569-4ea5-b69b-f09eedd1095a";
			this.ShapesDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.ShapesDropDown.KeyTip = "SHC";
			this.ShapesDropDown.LargeImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_INSERT_SHAPES_LARGE)});
			this.ShapesDropDown.Location = new System.Drawing.Point(4, 2);
			this.ShapesDropDown.Margin = new Padding(1, 0, 1, 0);
			this.ShapesDropDown.Name = "ShapesDropDown";
			this.ShapesDropDown.Padding = new Padding(3, 4, 3, 2);
			this.ShapesDropDown.Popup = this.popupMenu12;
			this.ShapesDropDown.ScreenTip.Caption = "Shapes";
			this.ShapesDropDown.ScreenTip.Text = "Insert ready-made shapes, such as rectangles and circles, arrows, lines, flowch" +
				"art symbols, and callouts.";
			this.ShapesDropDown.Size = new System.Drawing.Size(42, 0);
			this.ShapesDropDown.SmallImages.Images.AddRange(
				new ControlImage[] {
					new ControlImage("Normal", Properties.Resources.ID_INSERT_SHAPES_SMALL)});
			this.ShapesDropDown.TabIndex = 1;
			this.ShapesDropDown.Text = "Shapes";
			this.popupMenu12.Items.AddRange(new System.Windows.Forms.Control[] {
														 this.button30,
														 this.button31});
			this.popupMenu12.PlacementMode = PopupPlacementMode.MinimalOverlap;
			this.popupMenu12.Size = new Size(100, 100);
			this.button30.CommandName = "Rectangle";
			this.button30.Id = "24d21a19-859b-47cc-93f8-15f8c17d6da5";
			this.button30.KeyTip = "R";
			this.button30.Location = new System.Drawing.Point(2, 2);
			this.button30.Margin = new Padding(0);
			this.button30.Name = "button30";
			this.button30.Size = new System.Drawing.Size(138, 21);
			this.button30.TabIndex = 3;
			this.button30.Text = "Rectangle";
			this.button31.CommandName = "Circle";
			this.button31.Id = "a6ac66a6-0ba0-4e8b-ab90-d050331e03a8";
			this.button31.KeyTip = "C";
			this.button31.Location = new System.Drawing.Point(2, 23);
			this.button31.Margin = new Padding(0);
			this.button31.Name = "button31";
			this.button31.Size = new System.Drawing.Size(138, 21);
			this.button31.TabIndex = 4;
			this.button31.Text = "Circle";
			this.ShapesGallery.CommandName = "ShapesOfGallery";
			this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.ShapesGallery, GalleryItemHeightMeasurementMode.AllItems);
			this.ShapesGallery.Id = "8c8564b0-2189-4a03-8d14-71eb602f78f9";
			this.ShapesGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
			this.ShapesGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.ShapesGallery.ItemContentPadding = new Padding(2);
			this.ShapesGallery.ItemHeight = 22;
		}
	}
}
