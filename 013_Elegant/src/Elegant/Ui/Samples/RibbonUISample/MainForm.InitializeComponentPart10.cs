namespace Elegant.Ui.Samples.RibbonUISample
{
	partial class MainForm
    {
        private void InitializeComponentPart10()
        {
			// 
			// separator5
			// 
			this.separator5.Location = new System.Drawing.Point(2, 44);
			this.separator5.Margin = new System.Windows.Forms.Padding(0);
			this.separator5.Name = "separator5";
			this.separator5.Orientation = Elegant.Ui.SeparatorOrientation.Vertical;
			this.separator5.Size = new System.Drawing.Size(138, 25);
			this.separator5.TabIndex = 6;
			this.separator5.Text = "Some Items";
			// 
			// Item1Button
			// 
			this.Item1Button.Id = "47219aeb-18fe-41dd-90e4-4008c5b509ab";
			this.Item1Button.KeyTip = "1";
			this.Item1Button.Location = new System.Drawing.Point(2, 69);
			this.Item1Button.Margin = new System.Windows.Forms.Padding(0);
			this.Item1Button.Name = "Item1Button";
			this.Item1Button.Size = new System.Drawing.Size(138, 21);
			this.Item1Button.TabIndex = 7;
			this.Item1Button.Text = "Item 1";
			// 
			// Item2Button
			// 
			this.Item2Button.Id = "9ac48d6e-1f4a-4048-bbcb-c10bfe915b16";
			this.Item2Button.KeyTip = "2";
			this.Item2Button.Location = new System.Drawing.Point(2, 90);
			this.Item2Button.Margin = new System.Windows.Forms.Padding(0);
			this.Item2Button.Name = "Item2Button";
			this.Item2Button.Size = new System.Drawing.Size(138, 21);
			this.Item2Button.TabIndex = 8;
			this.Item2Button.Text = "Item 2";
			// 
			// Item3Button
			// 
			this.Item3Button.Id = "19104566-4eb2-4377-9c9f-73885ed0230e";
			this.Item3Button.KeyTip = "3";
			this.Item3Button.Location = new System.Drawing.Point(2, 111);
			this.Item3Button.Margin = new System.Windows.Forms.Padding(0);
			this.Item3Button.Name = "Item3Button";
			this.Item3Button.Size = new System.Drawing.Size(138, 21);
			this.Item3Button.TabIndex = 9;
			this.Item3Button.Text = "Item 3";
			// 
			// ReplaceButton
			// 
			this.ReplaceButton.CommandName = "Replace";
			this.ReplaceButton.Id = "be875f7a-a4b0-48af-b92c-94e060dabb9b";
			this.ReplaceButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ReplaceButton.KeyTip = "R";
			this.ReplaceButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			this.EditingRibbonGroup.SetLayoutGroupName(this.ReplaceButton, "1");
			this.ReplaceButton.Location = new System.Drawing.Point(48, 2);
			this.ReplaceButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ReplaceButton.Name = "ReplaceButton";
			this.ReplaceButton.Padding = new System.Windows.Forms.Padding(3);
			this.ReplaceButton.ScreenTip.Caption = "Replace";
			this.ReplaceButton.ScreenTip.Text = "Replace text in the document.";
			this.ReplaceButton.Size = new System.Drawing.Size(24, 22);
			this.ReplaceButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_REPLACE_SMALL)});
			this.ReplaceButton.TabIndex = 2;
			this.ReplaceButton.Text = "Replace";
			// 
			// GoToButton
			// 
			this.GoToButton.CommandName = "GoTo";
			this.GoToButton.Id = "5096277f-7a83-411a-98a6-307d1bdd03fe";
			this.GoToButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.GoToButton.KeyTip = "GT";
			this.GoToButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			this.EditingRibbonGroup.SetLayoutGroupName(this.GoToButton, "1");
			this.GoToButton.Location = new System.Drawing.Point(48, 24);
			this.GoToButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.GoToButton.Name = "GoToButton";
			this.GoToButton.Padding = new System.Windows.Forms.Padding(3);
			this.GoToButton.ScreenTip.Caption = "Go To";
			this.GoToButton.ScreenTip.Text = "Some description";
			this.GoToButton.Size = new System.Drawing.Size(24, 22);
			this.GoToButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_GOTO_SMALL)});
			this.GoToButton.TabIndex = 3;
			this.GoToButton.Text = "Go To";
			// 
			// SelectDropDown
			// 
			this.SelectDropDown.Id = "cc5247bc-c852-481b-8bd4-b59af9347af6";
			this.SelectDropDown.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.SelectDropDown.KeyTip = "SL";
			this.SelectDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			this.EditingRibbonGroup.SetLayoutGroupName(this.SelectDropDown, "1");
			this.SelectDropDown.Location = new System.Drawing.Point(48, 46);
			this.SelectDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.SelectDropDown.Name = "SelectDropDown";
			this.SelectDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.SelectDropDown.Popup = this.popupMenu11;
			this.SelectDropDown.ScreenTip.Caption = "Select";
			this.SelectDropDown.ScreenTip.Text = "Select text or objects in the document.\r\n\r\nUse Select Object to allow you to sel" +
    "ect objects that have been positioned behind the text.";
			this.SelectDropDown.Size = new System.Drawing.Size(29, 22);
			this.SelectDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_SELECT_SMALL)});
			this.SelectDropDown.TabIndex = 4;
			this.SelectDropDown.Text = "Select";
			// 
			// popupMenu11
			// 
			this.popupMenu11.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button29});
			this.popupMenu11.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowControlBeginning;
			this.popupMenu11.Size = new System.Drawing.Size(100, 100);
			// 
			// button29
			// 
			this.button29.Id = "ccc18a22-47c1-4f8c-8f7c-e12b6f286f93";
			this.button29.Location = new System.Drawing.Point(2, 2);
			this.button29.Margin = new System.Windows.Forms.Padding(0);
			this.button29.Name = "button29";
			this.button29.Size = new System.Drawing.Size(138, 21);
			this.button29.TabIndex = 3;
			this.button29.Text = "Some Action";
			// 
			// ParagraphRibbonGroup
			// 
			this.ParagraphRibbonGroup.Controls.Add(this.BookmarkButton);
			this.ParagraphRibbonGroup.Controls.Add(this.buttonGroup4);
			this.ParagraphRibbonGroup.Controls.Add(this.buttonGroup5);
			this.ParagraphRibbonGroup.Controls.Add(this.separator3);
			this.ParagraphRibbonGroup.Controls.Add(this.textBox1);
			this.ParagraphRibbonGroup.Controls.Add(this.textBox2);
			this.ParagraphRibbonGroup.Controls.Add(this.checkBox1);
			this.ParagraphRibbonGroup.DialogLauncherButtonEnabled = false;
			this.ParagraphRibbonGroup.DialogLauncherButtonKeyTip = "PG";
			this.ParagraphRibbonGroup.DialogLauncherButtonScreenTip.Caption = "Paragraph";
			this.ParagraphRibbonGroup.DialogLauncherButtonScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Paragraph_ScreenTip;
			this.ParagraphRibbonGroup.DialogLauncherButtonScreenTip.Text = "Show the Paragraph dialog box.";
			this.ParagraphRibbonGroup.Id = "a0f4422f-c507-4147-823c-d6c525811d70";
			this.ParagraphRibbonGroup.KeyTip = "ZP";
			this.ParagraphRibbonGroup.Location = new System.Drawing.Point(308, 3);
			this.ParagraphRibbonGroup.Name = "ParagraphRibbonGroup";
			this.ParagraphRibbonGroup.Size = new System.Drawing.Size(271, 88);
			this.ParagraphRibbonGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_ALIGN_CENTER)});
			this.ParagraphRibbonGroup.TabIndex = 2;
			this.ParagraphRibbonGroup.Text = "Paragraph";
			// 
			// BookmarkButton
			// 
			this.BookmarkButton.Id = "ff9e3184-039e-4547-9503-5fd545f4f159";
			this.BookmarkButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.BookmarkButton.KeyTip = "K";
			this.BookmarkButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_BOOKMARK_LARGE)});
			this.ParagraphRibbonGroup.SetLayoutGroupName(this.BookmarkButton, "1");
			this.BookmarkButton.Location = new System.Drawing.Point(4, 2);
			this.BookmarkButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.BookmarkButton.Name = "BookmarkButton";
			this.BookmarkButton.Padding = new System.Windows.Forms.Padding(3);
			this.BookmarkButton.ScreenTip.Caption = "Bookmark";
			this.BookmarkButton.ScreenTip.Text = "Some description";
			this.BookmarkButton.Size = new System.Drawing.Size(71, 22);
			this.BookmarkButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_BOOKMARK_SMALL)});
			this.BookmarkButton.TabIndex = 5;
			this.BookmarkButton.Text = "Bookmark";
			// 
			// buttonGroup4
			// 
			this.buttonGroup4.AutoSize = true;
			this.buttonGroup4.Controls.Add(this.BulletsGallery);
			this.buttonGroup4.Controls.Add(this.NumberingGallery);
			this.buttonGroup4.Controls.Add(this.MultilevelListGallery);
			this.buttonGroup4.Controls.Add(this.SortButton);
			this.buttonGroup4.Id = "2590d139-bc18-4b80-945d-a586fdc967d5";
			this.ParagraphRibbonGroup.SetLayoutGroupName(this.buttonGroup4, "1");
			this.buttonGroup4.Location = new System.Drawing.Point(4, 24);
			this.buttonGroup4.Name = "buttonGroup4";
			this.buttonGroup4.Size = new System.Drawing.Size(127, 22);
			this.buttonGroup4.TabIndex = 3;
			// 
			// BulletsGallery
			// 
			this.BulletsGallery.CommandName = "Bullets";
			this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.BulletsGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.SingleColumn);
			this.BulletsGallery.Id = "8589f2c7-3c68-40cf-ae77-455debb5916b";
			this.BulletsGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Bullet Library", "Bullet Library", false, true)});
			this.BulletsGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.BulletsGallery.ItemHeight = 48;
			this.BulletsGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BulletsNone_Large, null, "None", "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.point_Large, null, null, "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Circle_Large, null, null, "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.square_Large, null, null, "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.colors_Large, null, null, "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.rhombuses_Large, null, null, "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.arrow_Large, null, null, "Bullet Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.daw_Large, null, null, "Bullet Library")});
			this.BulletsGallery.ItemWidth = 48;
			this.BulletsGallery.KeyTip = "U";
			this.BulletsGallery.Location = new System.Drawing.Point(0, 0);
			this.BulletsGallery.Name = "BulletsGallery";
			this.BulletsGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ChangeListLevelOfBulletsGallery,
            this.DefineNewBulletButton});
			this.BulletsGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowControlBeginning;
			this.BulletsGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.BulletsGallery.PopupMinimumItemsInRowCount = 6;
			this.BulletsGallery.ScreenTip.Caption = "Bullets";
			this.BulletsGallery.ScreenTip.Text = "Start a bulleted list.\r\nClick the arrow to choose different bullet styles.";
			this.BulletsGallery.Size = new System.Drawing.Size(31, 22);
			this.BulletsGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_BULLETS)});
			this.BulletsGallery.TabIndex = 0;
			this.BulletsGallery.Text = "Bullets";
			// 
			// ChangeListLevelOfBulletsGallery
			// 
			this.ChangeListLevelOfBulletsGallery.CommandName = "ChangeListLevel";
			this.ChangeListLevelOfBulletsGallery.Id = "e33afebb-5ca0-4211-9637-9f501e195c69";
			this.ChangeListLevelOfBulletsGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.ChangeListLevelOfBulletsGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
			this.ChangeListLevelOfBulletsGallery.ItemHeight = 33;
			this.ChangeListLevelOfBulletsGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel1_Large, null, "Level 1", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel2_Large, null, "Level 2", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel3_Large, null, "Level 3", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel4_Large, null, "Level 4", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel5_Large, null, "Level 5", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel6_Large, null, "Level 6", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel7_Large, null, "Level 7", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel8_Large, null, "Level 8", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel9_Large, null, "Level 9", null)});
			this.ChangeListLevelOfBulletsGallery.ItemWidth = 200;
			this.ChangeListLevelOfBulletsGallery.KeyTip = "C";
			this.ChangeListLevelOfBulletsGallery.Location = new System.Drawing.Point(0, 0);
			this.ChangeListLevelOfBulletsGallery.Margin = new System.Windows.Forms.Padding(0);
			this.ChangeListLevelOfBulletsGallery.Name = "ChangeListLevelOfBulletsGallery";
			this.ChangeListLevelOfBulletsGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.RightOfItem;
			this.ChangeListLevelOfBulletsGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.ChangeListLevelOfBulletsGallery.PopupMinimumItemsInRowCount = 1;
			this.ChangeListLevelOfBulletsGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.FixedSize;
			this.ChangeListLevelOfBulletsGallery.Size = new System.Drawing.Size(0, 23);
			this.ChangeListLevelOfBulletsGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel_Small)});
			this.ChangeListLevelOfBulletsGallery.TabIndex = 6;
			this.ChangeListLevelOfBulletsGallery.Text = "&Change List Level";
			// 
			// DefineNewBulletButton
			// 
			this.DefineNewBulletButton.CommandName = "DefineNewBullet";
			this.DefineNewBulletButton.Id = "ca4fa9a6-d0ff-4cd5-a4a3-250f49fe9366";
			this.DefineNewBulletButton.KeyTip = "D";
			this.DefineNewBulletButton.Location = new System.Drawing.Point(0, 23);
			this.DefineNewBulletButton.Name = "DefineNewBulletButton";
			this.DefineNewBulletButton.ScreenTip.Text = "Define New Bullet...";
			this.DefineNewBulletButton.Size = new System.Drawing.Size(0, 23);
			this.DefineNewBulletButton.TabIndex = 8;
			this.DefineNewBulletButton.Text = "&Define New Bullet...";
			// 
			// NumberingGallery
			// 
			this.NumberingGallery.CommandName = "Numbering";
			this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.NumberingGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.SingleColumn);
			this.NumberingGallery.Id = "aa163760-ad77-4fb4-8a82-017b04e24957";
			this.NumberingGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Recently Used Number Formats", "Recently Used Number Formats", false, true),
            new Elegant.Ui.GalleryItemCategory("Numbering Library", "Numbering Library", false, true),
            new Elegant.Ui.GalleryItemCategory("Document Number Formats", "Document Number Formats", false, true)});
			this.NumberingGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.NumberingGallery.ItemHeight = 84;
			this.NumberingGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberPoint_Large, null, "Number alignment: Left", "Recently Used Number Formats"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoneOfNumbering_Large, null, "None", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberPoint_Large, null, "Numbering alignment: Left", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberBracket_Large, null, "Numbering alignment: Left", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RomanNumeralPoint_Large, null, "Numbering alignment: Right", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterPoint_Large, null, "Numbering alignment: Left", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LetterBracket_Large, null, "Numbering alignment: Left", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SmallLatterPoint_Large, null, "Numbering alignment: Left", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PsevdoRomanNumeralPoint_Large, null, "Numbering alignment: Right", "Numbering Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberPoint_Large, null, "Numbering alignment: Left", "Document Number Formats")});
			this.NumberingGallery.ItemWidth = 84;
			this.NumberingGallery.KeyTip = "N";
			this.NumberingGallery.Location = new System.Drawing.Point(31, 0);
			this.NumberingGallery.Name = "NumberingGallery";
			this.NumberingGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ChangeListLevelOfNumberingGallery,
            this.DefineNewNumberFormatOfNumberingButton,
            this.SetNumberingValueOfNumberingButton});
			this.NumberingGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowControlBeginning;
			this.NumberingGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.NumberingGallery.PopupMinimumItemsInRowCount = 3;
			this.NumberingGallery.ScreenTip.Caption = "Numbering";
			this.NumberingGallery.ScreenTip.Text = "Start a numbered list.\r\nClick the arrow to choose different numbering formats.";
			this.NumberingGallery.Size = new System.Drawing.Size(31, 22);
			this.NumberingGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_NUMBERING)});
			this.NumberingGallery.TabIndex = 2;
			this.NumberingGallery.Text = "Numbering";
			// 
			// ChangeListLevelOfNumberingGallery
			// 
			this.ChangeListLevelOfNumberingGallery.CommandName = "ChangeListLevel";
			this.ChangeListLevelOfNumberingGallery.Id = "57e007d9-554d-4408-a654-19b787db7633";
			this.ChangeListLevelOfNumberingGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.ChangeListLevelOfNumberingGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
			this.ChangeListLevelOfNumberingGallery.ItemHeight = 33;
			this.ChangeListLevelOfNumberingGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel1_Large, null, "Level 1", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel2_Large, null, "Level 2", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel3_Large, null, "Level 3", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel4_Large, null, "Level 4", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel5_Large, null, "Level 5", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel6_Large, null, "Level 6", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel7_Large, null, "Level 7", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel8_Large, null, "Level 8", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel9_Large, null, "Level 9", null)});
			this.ChangeListLevelOfNumberingGallery.ItemWidth = 200;
			this.ChangeListLevelOfNumberingGallery.KeyTip = "C";
			this.ChangeListLevelOfNumberingGallery.Location = new System.Drawing.Point(0, 0);
			this.ChangeListLevelOfNumberingGallery.Margin = new System.Windows.Forms.Padding(0);
			this.ChangeListLevelOfNumberingGallery.Name = "ChangeListLevelOfNumberingGallery";
			this.ChangeListLevelOfNumberingGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.RightOfItem;
			this.ChangeListLevelOfNumberingGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.ChangeListLevelOfNumberingGallery.PopupMinimumItemsInRowCount = 1;
			this.ChangeListLevelOfNumberingGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.FixedSize;
			this.ChangeListLevelOfNumberingGallery.Size = new System.Drawing.Size(0, 23);
			this.ChangeListLevelOfNumberingGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel_Small)});
			this.ChangeListLevelOfNumberingGallery.TabIndex = 9;
			this.ChangeListLevelOfNumberingGallery.Text = "&Change List Level";
			// 
			// DefineNewNumberFormatOfNumberingButton
			// 
			this.DefineNewNumberFormatOfNumberingButton.CommandName = "DefineNewNumberFormat";
			this.DefineNewNumberFormatOfNumberingButton.Id = "63de2269-d51c-4eb2-ba50-45e647b53b6f";
			this.DefineNewNumberFormatOfNumberingButton.KeyTip = "D";
			this.DefineNewNumberFormatOfNumberingButton.Location = new System.Drawing.Point(0, 23);
			this.DefineNewNumberFormatOfNumberingButton.Name = "DefineNewNumberFormatOfNumberingButton";
			this.DefineNewNumberFormatOfNumberingButton.ScreenTip.Text = "Define New Number Format...";
			this.DefineNewNumberFormatOfNumberingButton.Size = new System.Drawing.Size(0, 23);
			this.DefineNewNumberFormatOfNumberingButton.TabIndex = 10;
			this.DefineNewNumberFormatOfNumberingButton.Text = "&Define New Number Format...";
			// 
			// SetNumberingValueOfNumberingButton
			// 
			this.SetNumberingValueOfNumberingButton.CommandName = "SetNumberingValue";
			this.SetNumberingValueOfNumberingButton.Id = "bc7b558b-afce-4504-8eb0-a159b5aeb850";
			this.SetNumberingValueOfNumberingButton.KeyTip = "V";
			this.SetNumberingValueOfNumberingButton.Location = new System.Drawing.Point(0, 46);
			this.SetNumberingValueOfNumberingButton.Name = "SetNumberingValueOfNumberingButton";
			this.SetNumberingValueOfNumberingButton.ScreenTip.Text = "Set Numbering Value...";
			this.SetNumberingValueOfNumberingButton.Size = new System.Drawing.Size(0, 23);
			this.SetNumberingValueOfNumberingButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SetNumberingValue_Small)});
			this.SetNumberingValueOfNumberingButton.TabIndex = 11;
			this.SetNumberingValueOfNumberingButton.Text = "Set Numbering &Value...";
			// 
			// MultilevelListGallery
			// 
			this.MultilevelListGallery.CommandName = "MultilevelList";
			this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.MultilevelListGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.SingleColumn);
			this.MultilevelListGallery.Id = "4278e6ad-c526-43bc-ac7f-8006a2785a05";
			this.MultilevelListGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("Current List", "Current List", false, true),
            new Elegant.Ui.GalleryItemCategory("List Library", "List Library", false, true)});
			this.MultilevelListGallery.ItemCategoryFilterEnabled = true;
			this.MultilevelListGallery.ItemCategoryFilters.AddRange(new Elegant.Ui.GalleryItemCategoryFilter[] {
            new Elegant.Ui.GalleryItemCategoryFilter("All", new string[] {
                        "Current List",
                        "List Library"}),
            new Elegant.Ui.GalleryItemCategoryFilter("Current List", new string[] {
                        "Current List"}),
            new Elegant.Ui.GalleryItemCategoryFilter("List Library", new string[] {
                        "List Library"})});
			this.MultilevelListGallery.ItemCategoryNamePropertyName = "";
			this.MultilevelListGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.MultilevelListGallery.ItemHeight = 84;
			this.MultilevelListGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberLitterPoint_Large, null, null, "Current List"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoneOfNumbering_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberLitterBracket_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberPointNumber_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RhombuseArrowPoint_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ItemPart_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NuberPointNumberTitle_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NumberBigLitterPoint_Large, null, null, "List Library"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.HeadTitleNumber_Large, null, null, "List Library")});
			this.MultilevelListGallery.ItemWidth = 84;
			this.MultilevelListGallery.KeyTip = "M";
			this.MultilevelListGallery.Location = new System.Drawing.Point(62, 0);
			this.MultilevelListGallery.Name = "MultilevelListGallery";
			this.MultilevelListGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ChangeListLevelOfMultilevelListGallery,
            this.DefineNewMultilevelListButton,
            this.DefineNewListStyleButton});
			this.MultilevelListGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowControlBeginning;
			this.MultilevelListGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.MultilevelListGallery.PopupMinimumItemsInRowCount = 3;
			this.MultilevelListGallery.ScreenTip.Caption = "Multilevel List";
			this.MultilevelListGallery.ScreenTip.Text = "Start a multilevel list.\r\nClick the arrow to choose different multilevel list st" +
    "yles.";
			this.MultilevelListGallery.Size = new System.Drawing.Size(31, 22);
			this.MultilevelListGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_MULTILEVEL_LIST)});
			this.MultilevelListGallery.TabIndex = 3;
			this.MultilevelListGallery.Text = "Multilevel List";
			// 
			// ChangeListLevelOfMultilevelListGallery
			// 
			this.ChangeListLevelOfMultilevelListGallery.CommandName = "ChangeListLevel";
			this.ChangeListLevelOfMultilevelListGallery.Id = "64f8c23e-3e4d-4f93-80d3-25432219b2a0";
			this.ChangeListLevelOfMultilevelListGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
			this.ChangeListLevelOfMultilevelListGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
			this.ChangeListLevelOfMultilevelListGallery.ItemHeight = 33;
			this.ChangeListLevelOfMultilevelListGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel1_Large, null, "Level 1", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel2_Large, null, "Level 2", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel3_Large, null, "Level 3", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel4_Large, null, "Level 4", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel5_Large, null, "Level 5", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel6_Large, null, "Level 6", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel7_Large, null, "Level 7", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel8_Large, null, "Level 8", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel9_Large, null, "Level 9", null)});
			this.ChangeListLevelOfMultilevelListGallery.ItemWidth = 200;
			this.ChangeListLevelOfMultilevelListGallery.KeyTip = "C";
			this.ChangeListLevelOfMultilevelListGallery.Location = new System.Drawing.Point(0, 0);
			this.ChangeListLevelOfMultilevelListGallery.Margin = new System.Windows.Forms.Padding(0);
			this.ChangeListLevelOfMultilevelListGallery.Name = "ChangeListLevelOfMultilevelListGallery";
			this.ChangeListLevelOfMultilevelListGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.RightOfItem;
			this.ChangeListLevelOfMultilevelListGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.ChangeListLevelOfMultilevelListGallery.PopupMinimumItemsInRowCount = 1;
			this.ChangeListLevelOfMultilevelListGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.FixedSize;
			this.ChangeListLevelOfMultilevelListGallery.Size = new System.Drawing.Size(0, 23);
			this.ChangeListLevelOfMultilevelListGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangeListLevel_Small)});
			this.ChangeListLevelOfMultilevelListGallery.TabIndex = 12;
			this.ChangeListLevelOfMultilevelListGallery.Text = "&Change List Level";
			// 
			// DefineNewMultilevelListButton
			// 
			this.DefineNewMultilevelListButton.CommandName = "DefineNewMultilevelList";
			this.DefineNewMultilevelListButton.Id = "8f93ff8d-a7c0-4754-b4d8-92db8b15eb53";
			this.DefineNewMultilevelListButton.KeyTip = "D";
			this.DefineNewMultilevelListButton.Location = new System.Drawing.Point(0, 23);
			this.DefineNewMultilevelListButton.Name = "DefineNewMultilevelListButton";
			this.DefineNewMultilevelListButton.ScreenTip.Text = "Define New Multilevel List...";
			this.DefineNewMultilevelListButton.Size = new System.Drawing.Size(0, 23);
			this.DefineNewMultilevelListButton.TabIndex = 13;
			this.DefineNewMultilevelListButton.Text = "&Define New Multilevel List...";
			// 
			// DefineNewListStyleButton
			// 
			this.DefineNewListStyleButton.CommandName = "DefineNewListStyle";
			this.DefineNewListStyleButton.Id = "a7a54707-9de5-49c3-b1af-4610703f2511";
			this.DefineNewListStyleButton.KeyTip = "L";
			this.DefineNewListStyleButton.Location = new System.Drawing.Point(0, 46);
			this.DefineNewListStyleButton.Name = "DefineNewListStyleButton";
			this.DefineNewListStyleButton.ScreenTip.Text = "Define New List Style...";
			this.DefineNewListStyleButton.Size = new System.Drawing.Size(0, 23);
			this.DefineNewListStyleButton.TabIndex = 14;
			this.DefineNewListStyleButton.Text = "Define New &List Style...";
			// 
			// SortButton
			// 
			this.SortButton.CommandName = "Sort";
			this.SortButton.Id = "7ecffd05-9a09-48ba-b14e-97d5a94150a5";
			this.SortButton.KeyTip = "SO";
			this.SortButton.Location = new System.Drawing.Point(93, 0);
			this.SortButton.Margin = new System.Windows.Forms.Padding(0);
			this.SortButton.Name = "SortButton";
			this.SortButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			this.SortButton.ScreenTip.Caption = "Sort";
			this.SortButton.ScreenTip.Text = "Alphabetize the selected text or sort numerical data.";
			this.SortButton.Size = new System.Drawing.Size(24, 22);
			this.SortButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_SORT)});
			this.SortButton.TabIndex = 3;
			this.SortButton.Text = "button48";
			// 
			// buttonGroup5
			// 
			this.buttonGroup5.AutoSize = true;
			this.buttonGroup5.Controls.Add(this.AlignLeftToggleButton);
			this.buttonGroup5.Controls.Add(this.AlignCenterToggleButton);
			this.buttonGroup5.Controls.Add(this.AlignRightToggleButton);
			this.buttonGroup5.Controls.Add(this.AlignJustifyToggleButton);
			this.buttonGroup5.Id = "728876c0-edf8-45c2-8706-abfcb9d3f0e8";
			this.ParagraphRibbonGroup.SetLayoutGroupName(this.buttonGroup5, "1");
			this.buttonGroup5.Location = new System.Drawing.Point(4, 46);
			this.buttonGroup5.Name = "buttonGroup5";
			this.buttonGroup5.Size = new System.Drawing.Size(106, 22);
			this.buttonGroup5.TabIndex = 4;
			// 
			// AlignLeftToggleButton
			// 
			this.AlignLeftToggleButton.CommandName = "AlignLeft";
			this.AlignLeftToggleButton.Id = "26ab3f71-21eb-4a84-863a-dd0284e225e2";
			this.AlignLeftToggleButton.KeyTip = "AL";
			this.AlignLeftToggleButton.Location = new System.Drawing.Point(0, 0);
			this.AlignLeftToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.AlignLeftToggleButton.Name = "AlignLeftToggleButton";
			this.AlignLeftToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			this.AlignLeftToggleButton.Pressed = true;
			this.AlignLeftToggleButton.RadioGroupName = "1";
			this.AlignLeftToggleButton.ScreenTip.Caption = "Align Text Left";
			this.AlignLeftToggleButton.ScreenTip.Text = "Align text to the left.";
			this.AlignLeftToggleButton.Size = new System.Drawing.Size(24, 22);
			this.AlignLeftToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_ALIGN_LEFT)});
			this.AlignLeftToggleButton.TabIndex = 0;
			this.AlignLeftToggleButton.Text = "toggleButton13";
			// 
			// AlignCenterToggleButton
			// 
			this.AlignCenterToggleButton.CommandName = "AlignCenter";
			this.AlignCenterToggleButton.Id = "6a410f9c-294b-48f5-b937-4ff1732a6dde";
			this.AlignCenterToggleButton.KeyTip = "AC";
			this.AlignCenterToggleButton.Location = new System.Drawing.Point(24, 0);
			this.AlignCenterToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.AlignCenterToggleButton.Name = "AlignCenterToggleButton";
			this.AlignCenterToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			this.AlignCenterToggleButton.RadioGroupName = "1";
			this.AlignCenterToggleButton.ScreenTip.Caption = "Center";
			this.AlignCenterToggleButton.ScreenTip.Text = "Center text.";
			this.AlignCenterToggleButton.Size = new System.Drawing.Size(24, 22);
			this.AlignCenterToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_ALIGN_CENTER)});
			this.AlignCenterToggleButton.TabIndex = 1;
			this.AlignCenterToggleButton.Text = "toggleButton14";
			// 
			// AlignRightToggleButton
			// 
			this.AlignRightToggleButton.CommandName = "AlignRight";
			this.AlignRightToggleButton.Id = "e9e075fd-ef4c-4d2e-9b44-c4bd7e21cd89";
			this.AlignRightToggleButton.KeyTip = "AR";
			this.AlignRightToggleButton.Location = new System.Drawing.Point(48, 0);
			this.AlignRightToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.AlignRightToggleButton.Name = "AlignRightToggleButton";
			this.AlignRightToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			this.AlignRightToggleButton.RadioGroupName = "1";
			this.AlignRightToggleButton.ScreenTip.Caption = "Align Text Right";
			this.AlignRightToggleButton.ScreenTip.Text = "Align text to the right.";
			this.AlignRightToggleButton.Size = new System.Drawing.Size(24, 22);
			this.AlignRightToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_ALIGN_RIGHT)});
			this.AlignRightToggleButton.TabIndex = 2;
			this.AlignRightToggleButton.Text = "toggleButton15";
			// 
			// AlignJustifyToggleButton
			// 
			this.AlignJustifyToggleButton.CommandName = "AlignJustify";
			this.AlignJustifyToggleButton.Id = "db36eeb0-af54-407d-b002-0fd325811884";
			this.AlignJustifyToggleButton.KeyTip = "AJ";
			this.AlignJustifyToggleButton.Location = new System.Drawing.Point(72, 0);
			this.AlignJustifyToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.AlignJustifyToggleButton.Name = "AlignJustifyToggleButton";
			this.AlignJustifyToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			this.AlignJustifyToggleButton.RadioGroupName = "1";
			this.AlignJustifyToggleButton.ScreenTip.Caption = "Justify";
			this.AlignJustifyToggleButton.ScreenTip.Text = "Align text to both the left and right margins, adding extra space between words a" +
    "s necessary.\r\n\r\nThis creates a clean look along the left and right side of the" +
    " page.";
			this.AlignJustifyToggleButton.Size = new System.Drawing.Size(24, 22);
			this.AlignJustifyToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PARAGRAPH_ALIGN_JUSTIFY)});
			this.AlignJustifyToggleButton.TabIndex = 3;
			this.AlignJustifyToggleButton.Text = "toggleButton16";
			// 
			// separator3
			// 
			this.separator3.Id = "6c5d5d5e-c5cc-452f-93d8-fe23109a628c";
			this.separator3.Location = new System.Drawing.Point(135, 7);
			this.separator3.Margin = new System.Windows.Forms.Padding(3, 5, 3, 7);
			this.separator3.Name = "separator3";
			this.separator3.Size = new System.Drawing.Size(2, 54);
			this.separator3.TabIndex = 10;
			this.separator3.Text = "separator3";
			// 
			// textBox1
			// 
			this.textBox1.CommandName = "SomeText";
			this.textBox1.Id = "7105821d-282e-411e-9ada-4e2480de45fa";
			this.textBox1.InformativenessMinimumLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithImage";
			this.textBox1.KeyTip = "6";
			this.textBox1.LabelAreaWidthTemplate = "Enter Some Other Text:";
			this.textBox1.LabelText = "Enter Some Text:";
			this.textBox1.Location = new System.Drawing.Point(141, 2);
			this.textBox1.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.textBox1.Name = "textBox1";
			this.textBox1.ScreenTip.Caption = "Enter Some Text";
			this.textBox1.ScreenTip.Text = "Some description";
			this.textBox1.Size = new System.Drawing.Size(125, 22);
			this.textBox1.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_CLOSE_SIDE_BY_SIDE_SMALL)});
			this.textBox1.TabIndex = 8;
			this.textBox1.Text = "Sample";
			// 
			// textBox2
			// 
			this.textBox2.CommandName = "SomeOtherText";
			this.textBox2.Id = "337b4966-27c8-4cb0-9622-42fcfb09b9c2";
			this.textBox2.InformativenessMinimumLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithImage";
			this.textBox2.KeyTip = "7";
			this.textBox2.LabelText = "Enter Some Other Text:";
			this.textBox2.Location = new System.Drawing.Point(141, 24);
			this.textBox2.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.textBox2.Name = "textBox2";
			this.textBox2.ScreenTip.Caption = "Enter Some Other Text";
			this.textBox2.ScreenTip.Text = "Some description";
			this.textBox2.Size = new System.Drawing.Size(125, 22);
			this.textBox2.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_SPLIT_SMALL)});
			this.textBox2.TabIndex = 12;
			this.textBox2.Text = "Sample";
			// 
			// checkBox1
			// 
			this.checkBox1.Checked = true;
			this.checkBox1.CheckState = System.Windows.Forms.CheckState.Indeterminate;
			this.checkBox1.CommandName = "SomeOption";
			this.checkBox1.Id = "ae59bda8-cabf-4fb5-a9f1-7bb39c4a9833";
			this.checkBox1.KeyTip = "8";
			this.checkBox1.Location = new System.Drawing.Point(141, 46);
			this.checkBox1.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.checkBox1.Name = "checkBox1";
			this.checkBox1.Padding = new System.Windows.Forms.Padding(1, 3, 2, 3);
			this.checkBox1.ScreenTip.Caption = "Some Option";
			this.checkBox1.ScreenTip.Text = "Some description";
			this.checkBox1.Size = new System.Drawing.Size(81, 22);
			this.checkBox1.TabIndex = 16;
			this.checkBox1.Text = "Some Option";
			this.checkBox1.ThreeState = true;
			// 
			// StylesGroup
			// 
			this.StylesGroup.Controls.Add(this.StyleGallery);
			this.StylesGroup.Controls.Add(this.ChangeStylesDropDown);
			this.StylesGroup.DialogLauncherButtonKeyTip = "FY";
			this.StylesGroup.DialogLauncherButtonScreenTip.Caption = "Styles (Alt+Ctrl+Shift+S)";
			this.StylesGroup.DialogLauncherButtonScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StylesScreenTip_Large;
			this.StylesGroup.DialogLauncherButtonScreenTip.Text = "Show the Styles window.";
			this.StylesGroup.Id = "7aa5868f-aaae-4bba-b591-2ad265e14a68";
			this.StylesGroup.KeyTip = "ZS";
			this.StylesGroup.Location = new System.Drawing.Point(581, 3);
			this.StylesGroup.Name = "StylesGroup";
			this.StylesGroup.ScreenTip.Caption = "";
			this.StylesGroup.ScreenTip.Text = "Styles";
			this.StylesGroup.Size = new System.Drawing.Size(289, 88);
			this.StylesGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Styles_Small)});
			this.StylesGroup.TabIndex = 5;
			this.StylesGroup.Text = "Styles";
			// 
			// StyleGallery
			// 
			this.StyleGallery.CommandName = "QuickStyles";
			this.StyleGallery.Id = "42e0d630-6e6a-4c3e-809b-a366de8f9053";
			this.StyleGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
			this.StyleGallery.ItemHeight = 56;
		}
	}
}
