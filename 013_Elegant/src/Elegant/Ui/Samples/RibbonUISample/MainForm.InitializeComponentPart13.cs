namespace Elegant.Ui.Samples.RibbonUISample {
    public partial class MainForm : System.Windows.Forms.Form {
        private void InitializeComponentPart13() {
            this.TextBoxDropDown.Text = "Text Box";
            this.popupMenu3.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button6,
            this.toggleButton1,
            this.dropDown1,
            this.separator6,
            this.button56,
            this.button57});
            this.popupMenu3.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu3.Size = new System.Drawing.Size(100, 100);
            // 
            // button6
            // 
            this.button6.Id = "7d89718d-baab-4ff5-9b8c-6fbafcb79eba";
            this.button6.KeyTip = "1";
            this.button6.Location = new System.Drawing.Point(2, 2);
            this.button6.Margin = new System.Windows.Forms.Padding(0);
            this.button6.Name = "button6";
            this.button6.ScreenTip.Caption = "Some Action";
            this.button6.ScreenTip.Text = "Some description";
            this.button6.Size = new System.Drawing.Size(138, 21);
            this.button6.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_CHART_SMALL)});
            this.button6.TabIndex = 3;
            this.button6.Text = "Some Action";
            // 
            // toggleButton1
            // 
            this.toggleButton1.Id = "1374cb5b-840f-4344-bfc4-1a6ed98cf627";
            this.toggleButton1.KeyTip = "2";
            this.toggleButton1.Location = new System.Drawing.Point(2, 23);
            this.toggleButton1.Margin = new System.Windows.Forms.Padding(0);
            this.toggleButton1.Name = "toggleButton1";
            this.toggleButton1.Pressed = true;
            this.toggleButton1.Size = new System.Drawing.Size(138, 21);
            this.toggleButton1.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_BOOKMARK_SMALL)});
            this.toggleButton1.TabIndex = 4;
            this.toggleButton1.Text = "Some Flag";
            // 
            // dropDown1
            // 
            this.dropDown1.Id = "1e9e96c2-f6e3-4dcf-9444-d6c9c27fce6a";
            this.dropDown1.KeyTip = "3";
            this.dropDown1.Location = new System.Drawing.Point(2, 44);
            this.dropDown1.Margin = new System.Windows.Forms.Padding(0);
            this.dropDown1.Name = "dropDown1";
            this.dropDown1.Popup = this.popupMenu4;
            this.dropDown1.Size = new System.Drawing.Size(138, 21);
            this.dropDown1.TabIndex = 5;
            this.dropDown1.Text = "Submenu";
            this.dropDown1.TogglePopupByClickWhenOpen = false;
            // 
            // popupMenu4
            // 
            this.popupMenu4.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button7,
            this.button8,
            this.toggleButton2,
            this.toggleButton3});
            this.popupMenu4.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreen;
            this.popupMenu4.Size = new System.Drawing.Size(100, 100);
            // 
            // button7
            // 
            this.button7.Id = "c6385c0b-39da-4a7d-b620-32dcf2786131";
            this.button7.KeyTip = "1";
            this.button7.Location = new System.Drawing.Point(2, 2);
            this.button7.Margin = new System.Windows.Forms.Padding(0);
            this.button7.Name = "button7";
            this.button7.Size = new System.Drawing.Size(171, 21);
            this.button7.TabIndex = 3;
            this.button7.Text = "Submenu Action";
            // 
            // button8
            // 
            this.button8.Id = "0f86b6d4-ceb9-4c91-a88a-b1ae366ef3fd";
            this.button8.KeyTip = "2";
            this.button8.Location = new System.Drawing.Point(2, 23);
            this.button8.Margin = new System.Windows.Forms.Padding(0);
            this.button8.Name = "button8";
            this.button8.Size = new System.Drawing.Size(171, 21);
            this.button8.TabIndex = 4;
            this.button8.Text = "Other Submenu Action";
            // 
            // toggleButton2
            // 
            this.toggleButton2.Id = "75f54ad6-8c47-46a5-8378-7a4a8bb69a0a";
            this.toggleButton2.KeyTip = "3";
            this.toggleButton2.Location = new System.Drawing.Point(2, 44);
            this.toggleButton2.Margin = new System.Windows.Forms.Padding(0);
            this.toggleButton2.Name = "toggleButton2";
            this.toggleButton2.Size = new System.Drawing.Size(171, 21);
            this.toggleButton2.TabIndex = 5;
            this.toggleButton2.Text = "Submenu Flag";
            // 
            // toggleButton3
            // 
            this.toggleButton3.Enabled = false;
            this.toggleButton3.Id = "d82c42d2-ab28-41d0-8a0c-76747a5cf053";
            this.toggleButton3.KeyTip = "4";
            this.toggleButton3.Location = new System.Drawing.Point(2, 65);
            this.toggleButton3.Margin = new System.Windows.Forms.Padding(0);
            this.toggleButton3.Name = "toggleButton3";
            this.toggleButton3.Pressed = true;
            this.toggleButton3.Size = new System.Drawing.Size(171, 21);
            this.toggleButton3.TabIndex = 6;
            this.toggleButton3.Text = "Disabled Submenu Flag";
            // 
            // separator6
            // 
            this.separator6.Id = "97f985b7-7c1f-4162-af76-9aa1597ce62f";
            this.separator6.Location = new System.Drawing.Point(2, 65);
            this.separator6.Margin = new System.Windows.Forms.Padding(0);
            this.separator6.Name = "separator6";
            this.separator6.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.separator6.Size = new System.Drawing.Size(138, 5);
            this.separator6.TabIndex = 7;
            this.separator6.Text = "separator6";
            // 
            // button56
            // 
            this.button56.Id = "b550e3ea-ebf3-44d3-81ce-7bdd73c60d84";
            this.button56.KeyTip = "4";
            this.button56.Location = new System.Drawing.Point(2, 70);
            this.button56.Margin = new System.Windows.Forms.Padding(0);
            this.button56.Name = "button56";
            this.button56.Size = new System.Drawing.Size(138, 21);
            this.button56.TabIndex = 8;
            this.button56.Text = "Some Item 1";
            // 
            // button57
            // 
            this.button57.Id = "f26ec83d-9dfa-4d03-857e-a9d0478c1fb9";
            this.button57.KeyTip = "5";
            this.button57.Location = new System.Drawing.Point(2, 91);
            this.button57.Margin = new System.Windows.Forms.Padding(0);
            this.button57.Name = "button57";
            this.button57.Size = new System.Drawing.Size(138, 21);
            this.button57.TabIndex = 9;
            this.button57.Text = "Some Item 2";
            // 
            // QuickPartsDropDown
            // 
            this.QuickPartsDropDown.Id = "407287b2-6082-4a94-a967-1c7d52d98e0a";
            this.QuickPartsDropDown.InformativenessMinimumLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.SmallImageWithText;
            this.QuickPartsDropDown.KeyTip = "Q";
            this.QuickPartsDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_QUICK_PARTS_LARGE)});
            this.TextRibbonGroup.SetLayoutGroupName(this.QuickPartsDropDown, "1");
            this.QuickPartsDropDown.Location = new System.Drawing.Point(48, 2);
            this.QuickPartsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.QuickPartsDropDown.Name = "QuickPartsDropDown";
            this.QuickPartsDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.QuickPartsDropDown.Popup = this.popupMenu5;
            this.QuickPartsDropDown.ScreenTip.Caption = "Quick Parts";
            this.QuickPartsDropDown.ScreenTip.Text = "Insert reusable pieces of content, including fields, document properties such as " +
                "title and author, or any preformatted snippets you create.";
            this.QuickPartsDropDown.Size = new System.Drawing.Size(72, 0);
            this.QuickPartsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_QUICK_PARTS_SMALL)});
            this.QuickPartsDropDown.TabIndex = 4;
            this.QuickPartsDropDown.Text = "Quick Parts";
            // 
            // popupMenu5
            // 
            this.popupMenu5.Items.AddRange(new System.Windows.Forms.Control[] {
            this.dropDown2,
            this.button24,
            this.button25});
            this.popupMenu5.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu5.Size = new System.Drawing.Size(100, 100);
            // 
            // dropDown2
            // 
            this.dropDown2.Id = "ec26d354-7671-49b8-808e-9eb82d611298";
            this.dropDown2.KeyTip = "D";
            this.dropDown2.Location = new System.Drawing.Point(2, 2);
            this.dropDown2.Margin = new System.Windows.Forms.Padding(0);
            this.dropDown2.Name = "dropDown2";
            this.dropDown2.Popup = this.popupMenu6;
            this.dropDown2.Size = new System.Drawing.Size(189, 21);
            this.dropDown2.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_WORD_ART_SMALL)});
            this.dropDown2.TabIndex = 3;
            this.dropDown2.Text = "Document Property";
            this.dropDown2.TogglePopupByClickWhenOpen = false;
            // 
            // popupMenu6
            // 
            this.popupMenu6.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button12,
            this.button9,
            this.button10,
            this.button11,
            this.button13,
            this.button14,
            this.button15,
            this.button16,
            this.button17,
            this.button18,
            this.button19,
            this.button20,
            this.button21,
            this.button22,
            this.button23});
            this.popupMenu6.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreen;
            this.popupMenu6.Size = new System.Drawing.Size(100, 100);
            // 
            // button12
            // 
            this.button12.CommandName = "Comments";
            this.button12.Id = "9adadb47-e017-42e7-85d3-980007c40208";
            this.button12.Location = new System.Drawing.Point(2, 2);
            this.button12.Margin = new System.Windows.Forms.Padding(0);
            this.button12.Name = "button12";
            this.button12.Size = new System.Drawing.Size(144, 21);
            this.button12.TabIndex = 6;
            this.button12.Text = "Comments";
            // 
            // button9
            // 
            this.button9.CommandName = "Abstract";
            this.button9.Id = "d6ac4a60-1c99-4978-a57f-3c2fea35707c";
            this.button9.Location = new System.Drawing.Point(2, 23);
            this.button9.Margin = new System.Windows.Forms.Padding(0);
            this.button9.Name = "button9";
            this.button9.Size = new System.Drawing.Size(144, 21);
            this.button9.TabIndex = 3;
            this.button9.Text = "Abstract";
            // 
            // button10
            // 
            this.button10.CommandName = "Author";
            this.button10.Id = "f1ee491f-c325-444e-84c2-94b962ef02d4";
            this.button10.Location = new System.Drawing.Point(2, 44);
            this.button10.Margin = new System.Windows.Forms.Padding(0);
            this.button10.Name = "button10";
            this.button10.Size = new System.Drawing.Size(144, 21);
            this.button10.TabIndex = 4;
            this.button10.Text = "Author";
            // 
            // button11
            // 
            this.button11.CommandName = "Category";
            this.button11.Id = "bacd4327-7ad9-4682-a35f-94151698ff22";
            this.button11.Location = new System.Drawing.Point(2, 65);
            this.button11.Margin = new System.Windows.Forms.Padding(0);
            this.button11.Name = "button11";
            this.button11.Size = new System.Drawing.Size(144, 21);
            this.button11.TabIndex = 5;
            this.button11.Text = "Category";
            // 
            // button13
            // 
            this.button13.CommandName = "Company";
            this.button13.Id = "16140697-e608-481f-9412-43fb1eeb8e68";
            this.button13.Location = new System.Drawing.Point(2, 86);
            this.button13.Margin = new System.Windows.Forms.Padding(0);
            this.button13.Name = "button13";
            this.button13.Size = new System.Drawing.Size(144, 21);
            this.button13.TabIndex = 7;
            this.button13.Text = "Company";
            // 
            // button14
            // 
            this.button14.CommandName = "CompanyAddress";
            this.button14.Id = "fd25f32c-7180-4373-93fd-114f4a1e4e1d";
            this.button14.Location = new System.Drawing.Point(2, 107);
            this.button14.Margin = new System.Windows.Forms.Padding(0);
            this.button14.Name = "button14";
            this.button14.Size = new System.Drawing.Size(144, 21);
            this.button14.TabIndex = 8;
            this.button14.Text = "Company Address";
            // 
            // button15
            // 
            this.button15.CommandName = "CompanyEmail";
            this.button15.Id = "d04d858b-a0ba-41d4-8e37-16d2ad320b6f";
            this.button15.Location = new System.Drawing.Point(2, 128);
            this.button15.Margin = new System.Windows.Forms.Padding(0);
            this.button15.Name = "button15";
            this.button15.Size = new System.Drawing.Size(144, 21);
            this.button15.TabIndex = 9;
            this.button15.Text = "Company E-mail";
            // 
            // button16
            // 
            this.button16.CommandName = "CompanyFax";
            this.button16.Id = "2fed5e20-4eff-47de-b10a-0d0146f4d475";
            this.button16.Location = new System.Drawing.Point(2, 149);
            this.button16.Margin = new System.Windows.Forms.Padding(0);
            this.button16.Name = "button16";
            this.button16.Size = new System.Drawing.Size(144, 21);
            this.button16.TabIndex = 10;
            this.button16.Text = "Company Fax";
            // 
            // button17
            // 
            this.button17.CommandName = "CompanyPhone";
            this.button17.Id = "d907556b-d10b-46db-bea2-c24837df0f5a";
            this.button17.Location = new System.Drawing.Point(2, 170);
            this.button17.Margin = new System.Windows.Forms.Padding(0);
            this.button17.Name = "button17";
            this.button17.Size = new System.Drawing.Size(144, 21);
            this.button17.TabIndex = 11;
            this.button17.Text = "Company Phone";
            // 
            // button18
            // 
            this.button18.CommandName = "Keywords";
            this.button18.Id = "f063c278-f11d-4568-96de-c6aeae1957d8";
            this.button18.Location = new System.Drawing.Point(2, 191);
            this.button18.Margin = new System.Windows.Forms.Padding(0);
            this.button18.Name = "button18";
            this.button18.Size = new System.Drawing.Size(144, 21);
            this.button18.TabIndex = 12;
            this.button18.Text = "Keywords";
            // 
            // button19
            // 
            this.button19.CommandName = "Manager";
            this.button19.Id = "6d2bee67-b641-4c5b-b5fa-9d2cd4ab2997";
            this.button19.Location = new System.Drawing.Point(2, 212);
            this.button19.Margin = new System.Windows.Forms.Padding(0);
            this.button19.Name = "button19";
            this.button19.Size = new System.Drawing.Size(144, 21);
            this.button19.TabIndex = 13;
            this.button19.Text = "Manager";
            // 
            // button20
            // 
            this.button20.CommandName = "PublishDate";
            this.button20.Id = "82a7e2d6-0353-4d77-ad9f-05ceef869be1";
            this.button20.Location = new System.Drawing.Point(2, 233);
            this.button20.Margin = new System.Windows.Forms.Padding(0);
            this.button20.Name = "button20";
            this.button20.Size = new System.Drawing.Size(144, 21);
            this.button20.TabIndex = 14;
            this.button20.Text = "Publish Date";
            // 
            // button21
            // 
            this.button21.CommandName = "Status";
            this.button21.Id = "6fd8753f-c851-4585-b483-81bf879aeefe";
            this.button21.Location = new System.Drawing.Point(2, 254);
            this.button21.Margin = new System.Windows.Forms.Padding(0);
            this.button21.Name = "button21";
            this.button21.Size = new System.Drawing.Size(144, 21);
            this.button21.TabIndex = 15;
            this.button21.Text = "Status";
            // 
            // button22
            // 
            this.button22.CommandName = "Subject";
            this.button22.Id = "8b5a1ee5-a225-4e37-b519-8387ca64c8cd";
            this.button22.Location = new System.Drawing.Point(2, 275);
            this.button22.Margin = new System.Windows.Forms.Padding(0);
            this.button22.Name = "button22";
            this.button22.Size = new System.Drawing.Size(144, 21);
            this.button22.TabIndex = 16;
            this.button22.Text = "Subject";
            // 
            // button23
            // 
            this.button23.CommandName = "Title";
            this.button23.Id = "f095cf44-43c4-42cb-b8ae-085be6ff4a12";
            this.button23.Location = new System.Drawing.Point(2, 296);
            this.button23.Margin = new System.Windows.Forms.Padding(0);
            this.button23.Name = "button23";
            this.button23.Size = new System.Drawing.Size(144, 21);
            this.button23.TabIndex = 17;
            this.button23.Text = "Title";
            // 
            // button24
            // 
            this.button24.CommandName = "Field";
            this.button24.Id = "ee4bd5aa-693c-4a77-a8c0-e3db4ab1de32";
            this.button24.KeyTip = "F";
            this.button24.Location = new System.Drawing.Point(2, 23);
            this.button24.Margin = new System.Windows.Forms.Padding(0);
            this.button24.Name = "button24";
            this.button24.Size = new System.Drawing.Size(189, 21);
            this.button24.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_OBJECT_SMALL)});
            this.button24.TabIndex = 4;
            this.button24.Text = "Field...";
            // 
            // button25
            // 
            this.button25.CommandName = "BuildingBlocksOrganizer";
            this.button25.Id = "238a4845-5637-411f-ba8c-c0417427d182";
            this.button25.KeyTip = "B";
            this.button25.Location = new System.Drawing.Point(2, 44);
            this.button25.Margin = new System.Windows.Forms.Padding(0);
            this.button25.Name = "button25";
            this.button25.Size = new System.Drawing.Size(189, 21);
            this.button25.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_SIGNATURE_LINE_SMALL)});
            this.button25.TabIndex = 5;
            this.button25.Text = "Building Blocks Organizer...";
            // 
            // WordArtGallery
            // 
            this.WordArtGallery.CommandName = "WordArtOfGallery";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.WordArtGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.ExplicitWithoutText);
            this.WordArtGallery.Id = "c3f13024-0ad8-4e54-8f32-f1525d652fe8";
            this.WordArtGallery.InformativenessMaximumLevel = Elegant.Ui.RibbonGroupGalleryInformativenessLevel.DropDownLargeImageWithText;
            this.WordArtGallery.InformativenessMinimumLevel = Elegant.Ui.RibbonGroupGalleryInformativenessLevel.DropDownSmallImageWithText;
            this.WordArtGallery.ItemHeight = 55;
            this.WordArtGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt1_Large, null, "WordArt style 1", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt2_Large, null, "WordArt style 2", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt3_Large, null, "WordArt style 3", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt4_Large, null, "WordArt style 4", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt5_Large, null, "WordArt style 5", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt6_Large, null, "WordArt style 6", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt12_Large, null, "WordArt style 7", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt11_Large, null, "WordArt style 8", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt10_Large, null, "WordArt style 9", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt9_Large, null, "WordArt style 10", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt8_Large, null, "WordArt style 11", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt7_Large, null, "WordArt style 12", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt13_Large, null, "WordArt style 13", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt14_Large, null, "WordArt style 14", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt15_Large, null, "WordArt style 15", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt16_Large, null, "WordArt style 16", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt17_Large, null, "WordArt style 17", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt18_Large, null, "WordArt style 18", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt24_Large, null, "WordArt style 19", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt23_Large, null, "WordArt style 20", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt22_Large, null, "WordArt style 21", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt21_Large, null, "WordArt style 22", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt20_Large, null, "WordArt style 23", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt19_Large, null, "WordArt style 24", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt25_Large, null, "WordArt style 25", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt26_Large, null, "WordArt style 26", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt27_Large, null, "WordArt style 27", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt28_Large, null, "WordArt style 28", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt29_Large, null, "WordArt style 29", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordArt30_Large, null, "WordArt style 30", null)});
            this.WordArtGallery.ItemWidth = 70;
            this.WordArtGallery.KeyTip = "W";
            this.WordArtGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_WORD_ART_LARGE)});
            this.WordArtGallery.Location = new System.Drawing.Point(122, 2);
            this.WordArtGallery.MaximumItemsInRowCount = 6;
            this.WordArtGallery.MinimumItemsInRowCount = 6;
            this.WordArtGallery.Name = "WordArtGallery";
            this.WordArtGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreen;
            this.WordArtGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.WordArtGallery.PopupMinimumItemsInRowCount = 6;
            this.WordArtGallery.ScreenTip.Caption = "WordArt";
            this.WordArtGallery.ScreenTip.Text = "Insert decorative text in your document.";
            this.WordArtGallery.Size = new System.Drawing.Size(45, 0);
            this.WordArtGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_WORD_ART_SMALL)});
            this.WordArtGallery.TabIndex = 10;
            this.WordArtGallery.Text = "WordArt";
            // 
            // DropCapDropDown
            // 
            this.DropCapDropDown.Id = "e64b8f22-b94a-4809-8e9e-07eb51f14aa0";
            this.DropCapDropDown.InformativenessMinimumLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.SmallImageWithText;
            this.DropCapDropDown.KeyTip = "R";
            this.DropCapDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_DROP_CAP_LARGE)});
            this.TextRibbonGroup.SetLayoutGroupName(this.DropCapDropDown, "1");
            this.DropCapDropDown.Location = new System.Drawing.Point(169, 2);
            this.DropCapDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.DropCapDropDown.Name = "DropCapDropDown";
            this.DropCapDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.DropCapDropDown.Popup = this.popupMenu8;
            this.DropCapDropDown.ScreenTip.Caption = "Drop Cap";
            this.DropCapDropDown.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DropCap_ScreenTip;
            this.DropCapDropDown.ScreenTip.Text = "Create a large capital letter at the beginning of a paragraph.";
            this.DropCapDropDown.Size = new System.Drawing.Size(62, 0);
            this.DropCapDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_DROP_CAP_SMALL)});
            this.DropCapDropDown.TabIndex = 6;
            this.DropCapDropDown.Text = "Drop Cap";
            // 
            // popupMenu8
            // 
            this.popupMenu8.Items.AddRange(new System.Windows.Forms.Control[] {
            this.toggleButton4});
            this.popupMenu8.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu8.Size = new System.Drawing.Size(100, 100);
            // 
            // toggleButton4
            // 
            this.toggleButton4.Id = "5800ae2b-2bec-4b99-8053-9ac6c1ace74a";
            this.toggleButton4.Location = new System.Drawing.Point(2, 2);
            this.toggleButton4.Margin = new System.Windows.Forms.Padding(0);
            this.toggleButton4.Name = "toggleButton4";
            this.toggleButton4.Size = new System.Drawing.Size(106, 21);
            this.toggleButton4.TabIndex = 3;
            this.toggleButton4.Text = "Some Flag";
            // 
            // SignatureLineDropDown
            // 
            this.SignatureLineDropDown.Id = "6163681d-f470-4318-bf02-2f88bed2bb53";
            this.SignatureLineDropDown.InformativenessMaximumLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.SmallImageWithText;
            this.SignatureLineDropDown.KeyTip = "G";
            this.SignatureLineDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
            this.TextRibbonGroup.SetLayoutGroupName(this.SignatureLineDropDown, "2");
            this.SignatureLineDropDown.Location = new System.Drawing.Point(233, 2);
            this.SignatureLineDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.SignatureLineDropDown.Name = "SignatureLineDropDown";
            this.SignatureLineDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.SignatureLineDropDown.Popup = this.popupMenu9;
            this.SignatureLineDropDown.ScreenTip.Caption = "Signature Line";
            this.SignatureLineDropDown.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SignatureLine_ScreenTip;
            this.SignatureLineDropDown.ScreenTip.Text = "Insert a signature line that specifies the individual who must sign.";
            this.SignatureLineDropDown.Size = new System.Drawing.Size(85, 0);
            this.SignatureLineDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_SIGNATURE_LINE_SMALL)});
            this.SignatureLineDropDown.TabIndex = 7;
            this.SignatureLineDropDown.Text = "Signature Line";
            // 
            // popupMenu9
            // 
            this.popupMenu9.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button27});
            this.popupMenu9.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu9.Size = new System.Drawing.Size(100, 100);
            // 
            // button27
            // 
            this.button27.Id = "056e9c3e-05f8-4d7c-bcac-d37588d1bcb2";
            this.button27.Location = new System.Drawing.Point(2, 2);
            this.button27.Margin = new System.Windows.Forms.Padding(0);
            this.button27.Name = "button27";
            this.button27.Size = new System.Drawing.Size(119, 21);
            this.button27.TabIndex = 3;
            this.button27.Text = "Some Action";
            // 
            // DateAndTimeButton
            // 
            this.DateAndTimeButton.CommandName = "DateTime";
            this.DateAndTimeButton.Id = "466b11b1-00bc-489d-ae7b-8176784779b5";
            this.DateAndTimeButton.InformativenessMaximumLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.SmallImageWithText;
            this.DateAndTimeButton.KeyTip = "D";
            this.DateAndTimeButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
            this.TextRibbonGroup.SetLayoutGroupName(this.DateAndTimeButton, "2");
            this.DateAndTimeButton.Location = new System.Drawing.Point(320, 2);
            this.DateAndTimeButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.DateAndTimeButton.Name = "DateAndTimeButton";
            this.DateAndTimeButton.Padding = new System.Windows.Forms.Padding(3);
            this.DateAndTimeButton.ScreenTip.Caption = "Insert Date and Time";
            this.DateAndTimeButton.ScreenTip.Text = "Insert the current date or time into the current document.";
            this.DateAndTimeButton.Size = new System.Drawing.Size(79, 0);
            this.DateAndTimeButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_DATE_AND_TIME_SMALL)});
            this.DateAndTimeButton.TabIndex = 8;
            this.DateAndTimeButton.Text = "Date and Time";
            // 
            // ObjectDropDown
            // 
            this.ObjectDropDown.Id = "29f69ef0-a463-4b94-a0e2-50a20cb1e144";
            this.ObjectDropDown.InformativenessMaximumLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.SmallImageWithText;
            this.ObjectDropDown.KeyTip = "J";
            this.ObjectDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
            this.TextRibbonGroup.SetLayoutGroupName(this.ObjectDropDown, "2");
            this.ObjectDropDown.Location = new System.Drawing.Point(401, 2);
            this.ObjectDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ObjectDropDown.Name = "ObjectDropDown";
            this.ObjectDropDown.Padding = new System.Windows.Forms.Padding(3);
            this.ObjectDropDown.Popup = this.popupMenu10;
            this.ObjectDropDown.ScreenTip.Caption = "Insert Object";
            this.ObjectDropDown.ScreenTip.Text = "Insert an embedded object.";
            this.ObjectDropDown.Size = new System.Drawing.Size(48, 0);
            this.ObjectDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_OBJECT_SMALL)});
            this.ObjectDropDown.TabIndex = 9;
            this.ObjectDropDown.Text = "Object";
            // 
            // popupMenu10
            // 
            this.popupMenu10.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button28});
            this.popupMenu10.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu10.Size = new System.Drawing.Size(100, 100);
            // 
            // button28
            // 
            this.button28.Id = "3d7e3b53-394c-4a0d-b629-6ba028bef458";
            this.button28.Location = new System.Drawing.Point(2, 2);
            this.button28.Margin = new System.Windows.Forms.Padding(0);
            this.button28.Name = "button28";
            this.button28.Size = new System.Drawing.Size(119, 21);
            this.button28.TabIndex = 3;
            this.button28.Text = "Some Action";
            // 
            // SymbolsRibbonGroup
            // 
            this.SymbolsRibbonGroup.Controls.Add(this.EquationDropDown);
            this.SymbolsRibbonGroup.Controls.Add(this.SymbolGallery);
            this.SymbolsRibbonGroup.DialogLauncherButtonVisible = false;
            this.SymbolsRibbonGroup.Id = "78f3274f-176c-4ae4-8aff-d87e68ed6663";
            this.SymbolsRibbonGroup.KeyTip = "ZS";
            this.SymbolsRibbonGroup.Location = new System.Drawing.Point(777, 3);
            this.SymbolsRibbonGroup.Name = "SymbolsRibbonGroup";
            this.SymbolsRibbonGroup.Size = new System.Drawing.Size(101, 0);
            this.SymbolsRibbonGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_SYMBOL_SMALL)});
            this.SymbolsRibbonGroup.TabIndex = 4;
            this.SymbolsRibbonGroup.Text = "Symbols";
            // 
            // EquationDropDown
            // 
            this.EquationDropDown.Id = "39c0f765-ac9a-4a3c-b678-62d33180e2c3";
            this.EquationDropDown.InformativenessMinimumLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.SmallImageWithText;
            this.EquationDropDown.KeyTip = "E";
            this.EquationDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_EQUATION_LARGE)});
            this.SymbolsRibbonGroup.SetLayoutGroupName(this.EquationDropDown, "1");
            this.EquationDropDown.Location = new System.Drawing.Point(4, 2);
            this.EquationDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.EquationDropDown.Name = "EquationDropDown";
            this.EquationDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.EquationDropDown.Popup = this.popupMenu15;
            this.EquationDropDown.ScreenTip.Caption = "Equation";
            this.EquationDropDown.ScreenTip.Text = "Insert common mathematical equations or build up your own equations using a libra" +
                "ry of math symbols.";
            this.EquationDropDown.Size = new System.Drawing.Size(59, 0);
            this.EquationDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_EQUATION_SMALL)});
            this.EquationDropDown.TabIndex = 5;
            this.EquationDropDown.Text = "Equation";
            this.SymbolsRibbonGroup.SetVerticallyDistributed(this.EquationDropDown, true);
            // 
            // popupMenu15
            // 
            this.popupMenu15.Items.AddRange(new System.Windows.Forms.Control[] {
            this.button35,
            this.button36});
            this.popupMenu15.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu15.Size = new System.Drawing.Size(100, 100);
            // 
            // button35
            // 
            this.button35.CommandName = "InsertEquation";
            this.button35.Id = "3fefebd5-efc3-49b4-a833-d2d2881adb48";
            this.button35.KeyTip = "I";
            this.button35.Location = new System.Drawing.Point(2, 2);
            this.button35.Margin = new System.Windows.Forms.Padding(0);
            this.button35.Name = "button35";
            this.button35.Size = new System.Drawing.Size(206, 21);
            this.button35.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_EQUATION_SMALL)});
            this.button35.TabIndex = 3;
            this.button35.Text = "Insert Equation";
            // 
            // button36
            // 
            this.button36.CommandName = "InsertEquationFromLibrary";
            this.button36.Id = "a794cf66-b31c-46ce-901b-f413b1e47ae8";
            this.button36.KeyTip = "L";
            this.button36.Location = new System.Drawing.Point(2, 23);
            this.button36.Margin = new System.Windows.Forms.Padding(0);
            this.button36.Name = "button36";
            this.button36.Size = new System.Drawing.Size(206, 21);
            this.button36.TabIndex = 4;
            this.button36.Text = "Insert Equation from Library...";
            // 
            // SymbolGallery
            // 
            this.SymbolGallery.CommandName = "SymbolOfGallery";
            this.SampleRibbon.SetGalleryItemHeightMeasurementMode(this.SymbolGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.ExplicitWithText);
            this.SymbolGallery.Id = "60a8cc1c-fc9b-4140-ac2f-fe5cb3fd152b";
            this.SymbolGallery.InformativenessMaximumLevel = Elegant.Ui.RibbonGroupGalleryInformativenessLevel.DropDownLargeImageWithText;
            this.SymbolGallery.InformativenessMinimumLevel = Elegant.Ui.RibbonGroupGalleryInformativenessLevel.DropDownSmallImageWithText;
            this.SymbolGallery.ItemHeight = 33;
            this.SymbolGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol16_Small, null, "EURO SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol17_Small, null, "POUND SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol18_Small, null, "YEN SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol19_Small, null, "COPYRIGHT SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol20_Small, null, "REGISTERED SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol15_Small, null, "TRADE MARK SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol14_Small, null, "PLUS-MINUS SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol13_Small, null, "NOT EQUAL TO", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol12_Small, null, "LESS-THAN OR EQUAL TO", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol11_Small, null, "GREATER-THAN OR EQUAL TO", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol6_Small, null, "DIVISION SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol7_Small, null, "MULTIPLICATION SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol8_Small, null, "INFINITY", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol9_Small, null, "MICRO SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol10_Small, null, "GREEK SMALL LETTER ALPHA", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol5_Small, null, "GREEK SMALL LETTER BETA", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol4_Small, null, "GREEK SMALL LETTER PI", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol3_Small, null, "OHM SIGN", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol2_Small, null, "N-ARY SUMMATION", null),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Symbol1_Small, null, "Wingdings: 74", null)});
            this.SymbolGallery.ItemWidth = 34;
            this.SymbolGallery.KeyTip = "U";
            this.SymbolGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_SYMBOL_LARGE)});
            this.SymbolsRibbonGroup.SetLayoutGroupName(this.SymbolGallery, "1");
            this.SymbolGallery.Location = new System.Drawing.Point(65, 2);
            this.SymbolGallery.MaximumItemsInRowCount = 5;
            this.SymbolGallery.MinimumItemsInRowCount = 5;
            this.SymbolGallery.Name = "SymbolGallery";
            this.SymbolGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.MoreSymbolsButton});
            this.SymbolGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreen;
            this.SymbolGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.SymbolGallery.PopupMinimumItemsInRowCount = 5;
            this.SymbolGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.WidthOnly;
            this.SymbolGallery.ScreenTip.Caption = "Insert Symbol";
            this.SymbolGallery.ScreenTip.Text = "Insert symbol that are not on your keyboard, such as copyright symbols, trademar" +
                "k symbols, paragraph marks, and Uniconde characters.";
            this.SymbolGallery.Size = new System.Drawing.Size(42, 0);
            this.SymbolGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_SYMBOL_SMALL)});
            this.SymbolGallery.TabIndex = 7;
            this.SymbolGallery.Text = "Symbol";
            // 
            // MoreSymbolsButton
            // 
            this.MoreSymbolsButton.Id = "a4eb71c0-0ef7-487e-bc4e-ea32528ad6ef";
            this.MoreSymbolsButton.KeyTip = "M";
            this.MoreSymbolsButton.Location = new System.Drawing.Point(0, 0);
            this.MoreSymbolsButton.Name = "MoreSymbolsButton";
            this.MoreSymbolsButton.Size = new System.Drawing.Size(0, 23);
            this.MoreSymbolsButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_SYMBOL_SMALL)});
            this.MoreSymbolsButton.TabIndex = 3;
            this.MoreSymbolsButton.Text = "&More Symbols...";
            // 
            // PageLayoutTabPage
            // 
            this.PageLayoutTabPage.Controls.Add(this.ThemesGroup);
            this.PageLayoutTabPage.Controls.Add(this.PageSetupGroup);
            this.PageLayoutTabPage.Controls.Add(this.PageBackgroundGroup);
            this.PageLayoutTabPage.Controls.Add(this.ParagraphGroup);
            this.PageLayoutTabPage.Controls.Add(this.ArrangeGroup);
            this.PageLayoutTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
            this.PageLayoutTabPage.Id = "dc12ced6-a0fa-4473-a059-f91f88307da5";
            this.PageLayoutTabPage.KeyTip = "P";
            this.PageLayoutTabPage.Location = new System.Drawing.Point(0, 0);
            this.PageLayoutTabPage.Name = "PageLayoutTabPage";
            this.PageLayoutTabPage.Size = new System.Drawing.Size(911, 95);
            this.PageLayoutTabPage.TabIndex = 0;
            this.PageLayoutTabPage.Text = "Page Layout";
            // 
            // ThemesGroup
            // 
            this.ThemesGroup.Controls.Add(this.ThemesDropDown);
            this.ThemesGroup.Controls.Add(this.ColorsDropDown);
            this.ThemesGroup.Controls.Add(this.FontsDropDown);
            this.ThemesGroup.Controls.Add(this.EffectsDropDown);
            this.ThemesGroup.DialogLauncherButtonVisible = false;
            this.ThemesGroup.Id = "b90ca2f5-5e7c-4169-94c9-9cafe2e604c3";
            this.ThemesGroup.KeyTip = "ZT";
            this.ThemesGroup.Location = new System.Drawing.Point(4, 3);
            this.ThemesGroup.Name = "ThemesGroup";
            this.ThemesGroup.Size = new System.Drawing.Size(121, 0);
            this.ThemesGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Themes_Small)});
            this.ThemesGroup.TabIndex = 0;
            this.ThemesGroup.Text = "Themes";
            // 
            // ThemesDropDown
            // 
            this.ThemesDropDown.CommandName = "Themes";
            this.ThemesDropDown.Id = "c896233b-18f7-471f-961f-56aad7944877";
            this.ThemesDropDown.InformativenessFixedLevel = Elegant.Ui.RibbonGroupButtonInformativenessLevel.LargeImageWithText;
            this.ThemesDropDown.KeyTip = "TH";
            this.ThemesDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Themes_Large)});
            this.ThemesDropDown.Location = new System.Drawing.Point(4, 2);
            this.ThemesDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ThemesDropDown.Name = "ThemesDropDown";
            this.ThemesDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.ThemesDropDown.Popup = this.popupMenu57;
            this.ThemesDropDown.ScreenTip.Caption = "Themes";
            this.ThemesDropDown.ScreenTip.Text = "Current: Theme Office\r\n\r\nChange the overall design of the entire document, inc" +
                "luding colors, fonts, and effects.";
            this.ThemesDropDown.Size = new System.Drawing.Size(44, 0);
            this.ThemesDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Themes_Small)});
            this.ThemesDropDown.TabIndex = 0;
            this.ThemesDropDown.Text = "Themes";
            // 
            // popupMenu57
            // 
            this.popupMenu57.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1OfThemesButton,
            this.Item2OfThemesButton,
            this.Item3OfThemesButton});
            this.popupMenu57.PlacementMode = Elegant.Ui.PopupPlacementMode.FitToScreenIfNeeded;
            this.popupMenu57.Size = new System.Drawing.Size(100, 100);
            // 
            // Item1OfThemesButton
            // 
            this.Item1OfThemesButton.Id = "dd041468-879c-4664-af31-804c0a31d639";
            this.Item1OfThemesButton.KeyTip = "1";
            this.Item1OfThemesButton.Location = new System.Drawing.Point(2, 2);
            this.Item1OfThemesButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item1OfThemesButton.Name = "Item1OfThemesButton";
            this.Item1OfThemesButton.Size = new System.Drawing.Size(88, 21);
            this.Item1OfThemesButton.TabIndex = 3;
            this.Item1OfThemesButton.Text = "Item 1";
            // 
            // Item2OfThemesButton
            // 
            this.Item2OfThemesButton.Id = "dd15bb0d-3a1f-4b5b-90ae-41612058879e";
            this.Item2OfThemesButton.KeyTip = "2";
            this.Item2OfThemesButton.Location = new System.Drawing.Point(2, 23);
            this.Item2OfThemesButton.Margin = new System.Windows.Forms.Padding(0);
            this.Item2OfThemesButton.Name = "Item2OfThemesButton";
            this.Item2OfThemesButton.Size = new System.Drawing.Size(88, 21);
            this.Item2OfThemesButton.TabIndex = 4;
            this.Item2OfThemesButton.Text = "Item 2";
            // 
            // Item3OfThemesButton
            // 
            this.Item3OfThemesButton.Id = "43c84144-c774-4a05-a9f2-2b1ee2664bcd";
            this.Item3OfThemesButton.KeyTip = "3";
        }
    }
}
