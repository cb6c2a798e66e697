namespace Elegant.Ui.Samples.RibbonUISample
{
	partial class MainForm
	{
		private void InitializeComponentPart17()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
			this.ReviewTabPage.Size = new System.Drawing.Size(741, 95);
			this.ReviewTabPage.TabIndex = 0;
			this.ReviewTabPage.Text = "Review";
			// 
			// ProofingGroup
			// 
			this.ProofingGroup.Controls.Add(this.SpellingGrammarButton);
			this.ProofingGroup.Controls.Add(this.ResearchToggleButton);
			this.ProofingGroup.Controls.Add(this.ThesaurusButton);
			this.ProofingGroup.Controls.Add(this.TranslateButton);
			this.ProofingGroup.Controls.Add(this.TranslationScreenTipDropDown);
			this.ProofingGroup.Controls.Add(this.SetLenguageButton);
			this.ProofingGroup.Controls.Add(this.WordCountButton);
			this.ProofingGroup.DialogLauncherButtonVisible = false;
			this.ProofingGroup.Id = "9ea599e4-d5b8-4945-9c9b-c07617bd84e5";
			this.ProofingGroup.KeyTip = "ZP";
			this.ProofingGroup.Location = new System.Drawing.Point(4, 3);
			this.ProofingGroup.Name = "ProofingGroup";
			this.ProofingGroup.Size = new System.Drawing.Size(45, 0);
			this.ProofingGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Proofing_Small)});
			this.ProofingGroup.TabIndex = 0;
			this.ProofingGroup.Text = "Proofing";
			// 
			// SpellingGrammarButton
			// 
			this.SpellingGrammarButton.CommandName = "SpellingGrammar";
			this.SpellingGrammarButton.Id = "7d613fda-c609-47a3-b0b0-ad5f5174bf0e";
			this.SpellingGrammarButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.SpellingGrammarButton.KeyTip = "S";
			this.SpellingGrammarButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Spelling_Grammar_Large)});
			this.SpellingGrammarButton.Location = new System.Drawing.Point(4, 2);
			this.SpellingGrammarButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.SpellingGrammarButton.Name = "SpellingGrammarButton";
			this.SpellingGrammarButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.SpellingGrammarButton.ScreenTip.Caption = "Spelling && Grammar";
			this.SpellingGrammarButton.ScreenTip.Text = "Check the spelling and grammar of text in the document.";
			this.SpellingGrammarButton.Size = new System.Drawing.Size(50, 0);
			this.SpellingGrammarButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Proofing_Small)});
			this.SpellingGrammarButton.TabIndex = 0;
			this.SpellingGrammarButton.Text = "Spelling && Grammar";
			// 
			// ResearchToggleButton
			// 
			this.ResearchToggleButton.CommandName = "Research";
			this.ResearchToggleButton.Id = "0d578540-4dd7-4f53-b8d0-80782c0b0b20";
			this.ResearchToggleButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.ResearchToggleButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ResearchToggleButton.KeyTip = "R";
			this.ResearchToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Research_Large)});
			this.ProofingGroup.SetLayoutGroupName(this.ResearchToggleButton, "Proofing 1");
			this.ResearchToggleButton.Location = new System.Drawing.Point(56, 2);
			this.ResearchToggleButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ResearchToggleButton.Name = "ResearchToggleButton";
			this.ResearchToggleButton.Padding = new System.Windows.Forms.Padding(3);
			this.ResearchToggleButton.ScreenTip.Caption = "Research";
			this.ResearchToggleButton.ScreenTip.Text = "Open the Research Task Pane to search through reference materials, such as dictio" +
				"naries, encyclopedias, and translation services.";
			this.ResearchToggleButton.Size = new System.Drawing.Size(55, 0);
			this.ResearchToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Research_Small)});
			this.ResearchToggleButton.TabIndex = 1;
			this.ResearchToggleButton.Text = "Research";
			// 
			// ThesaurusButton
			// 
			this.ThesaurusButton.CommandName = "Thesaurus";
			this.ThesaurusButton.Id = "bec0bcf6-0ad8-4997-a578-5b0effcc7675";
			this.ThesaurusButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.ThesaurusButton.KeyTip = "E";
			this.ThesaurusButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Thesaurus_Large)});
			this.ProofingGroup.SetLayoutGroupName(this.ThesaurusButton, "Proofing 1");
			this.ThesaurusButton.Location = new System.Drawing.Point(113, 2);
			this.ThesaurusButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ThesaurusButton.Name = "ThesaurusButton";
			this.ThesaurusButton.Padding = new System.Windows.Forms.Padding(3);
			this.ThesaurusButton.ScreenTip.Caption = "Thesaurus";
			this.ThesaurusButton.ScreenTip.Text = "Suggests other words with a similar meaning to the word you have selected.";
			this.ThesaurusButton.Size = new System.Drawing.Size(59, 0);
			this.ThesaurusButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Thesaurus_Small)});
			this.ThesaurusButton.TabIndex = 2;
			this.ThesaurusButton.Text = "Thesaurus";
			// 
			// TranslateButton
			// 
			this.TranslateButton.CommandName = "Translate";
			this.TranslateButton.Id = "185d769e-ab8e-4630-b6fc-47fd0c202646";
			this.TranslateButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
			this.TranslateButton.KeyTip = "L";
			this.TranslateButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Translate_Large)});
			this.ProofingGroup.SetLayoutGroupName(this.TranslateButton, "Proofing 1");
			this.TranslateButton.Location = new System.Drawing.Point(174, 2);
			this.TranslateButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TranslateButton.Name = "TranslateButton";
			this.TranslateButton.Padding = new System.Windows.Forms.Padding(3);
			this.TranslateButton.ScreenTip.Caption = "Translate";
			this.TranslateButton.ScreenTip.Text = "Translate the selected text into a different language.";
			this.TranslateButton.Size = new System.Drawing.Size(53, 0);
			this.TranslateButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Translate_Small)});
			this.TranslateButton.TabIndex = 3;
			this.TranslateButton.Text = "Translate";
			// 
			// TranslationScreenTipDropDown
			// 
			this.TranslationScreenTipDropDown.CommandName = "TranslationScreenTip";
			this.TranslationScreenTipDropDown.Id = "0f257168-fb81-4379-b8ee-1492b55f18f8";
			this.TranslationScreenTipDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			this.TranslationScreenTipDropDown.KeyTip = "PT";
			this.ProofingGroup.SetLayoutGroupName(this.TranslationScreenTipDropDown, "Proofing 2");
			this.TranslationScreenTipDropDown.Location = new System.Drawing.Point(229, 2);
			this.TranslationScreenTipDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TranslationScreenTipDropDown.Name = "TranslationScreenTipDropDown";
			this.TranslationScreenTipDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.TranslationScreenTipDropDown.Popup = this.popupMenu38;
			this.TranslationScreenTipDropDown.ScreenTip.Caption = "Translation ScreenTip";
			this.TranslationScreenTipDropDown.ScreenTip.Text = "Enable a ScreenTip that translates words you pause your cursor over into another l" +
				"anguage.";
			this.TranslationScreenTipDropDown.Size = new System.Drawing.Size(121, 0);
			this.TranslationScreenTipDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TranslationScreenTip_Small)});
			this.TranslationScreenTipDropDown.TabIndex = 4;
			this.TranslationScreenTipDropDown.Text = "Translation ScreenTip";
			// 
			// popupMenu38
			// 
			this.popupMenu38.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Item1ToggleButton,
            this.Item2ToggleButton,
            this.Item3ToggleButton,
            this.Item4ToggleButton});
			this.popupMenu38.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowAlignedLeft;
			this.popupMenu38.Size = new System.Drawing.Size(100, 100);
			// 
			// Item1ToggleButton
			// 
			this.Item1ToggleButton.Id = "40caf733-929b-419d-bde3-78da5e48e5cd";
			this.Item1ToggleButton.KeyTip = "1";
			this.Item1ToggleButton.Location = new System.Drawing.Point(2, 2);
			this.Item1ToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item1ToggleButton.Name = "Item1ToggleButton";
			this.Item1ToggleButton.Size = new System.Drawing.Size(85, 21);
			this.Item1ToggleButton.TabIndex = 3;
			this.Item1ToggleButton.Text = "Item 1";
			// 
			// Item2ToggleButton
			// 
			this.Item2ToggleButton.Id = "55206329-f05b-4590-95af-5d970d6a7e45";
			this.Item2ToggleButton.KeyTip = "2";
			this.Item2ToggleButton.Location = new System.Drawing.Point(2, 23);
			this.Item2ToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item2ToggleButton.Name = "Item2ToggleButton";
			this.Item2ToggleButton.Size = new System.Drawing.Size(85, 21);
			this.Item2ToggleButton.TabIndex = 4;
			this.Item2ToggleButton.Text = "Item 2";
			// 
			// Item3ToggleButton
			// 
			this.Item3ToggleButton.Id = "5cb72369-0585-4fd0-9a70-c9c699cbe467";
			this.Item3ToggleButton.KeyTip = "3";
			this.Item3ToggleButton.Location = new System.Drawing.Point(2, 44);
			this.Item3ToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item3ToggleButton.Name = "Item3ToggleButton";
			this.Item3ToggleButton.Size = new System.Drawing.Size(85, 21);
			this.Item3ToggleButton.TabIndex = 5;
			this.Item3ToggleButton.Text = "Item 3";
			// 
			// Item4ToggleButton
			// 
			this.Item4ToggleButton.Id = "e5386c99-a8f7-49f8-8068-4b22e59624dd";
			this.Item4ToggleButton.KeyTip = "4";
			this.Item4ToggleButton.Location = new System.Drawing.Point(2, 65);
			this.Item4ToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item4ToggleButton.Name = "Item4ToggleButton";
			this.Item4ToggleButton.Size = new System.Drawing.Size(85, 21);
			this.Item4ToggleButton.TabIndex = 6;
			this.Item4ToggleButton.Text = "Item 4";
			// 
			// SetLenguageButton
			// 
			this.SetLenguageButton.CommandName = "SetLenguage";
			this.SetLenguageButton.Id = "fab73699-2c96-4601-a91e-b5f67fd8e019";
			this.SetLenguageButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			this.SetLenguageButton.KeyTip = "U";
			this.ProofingGroup.SetLayoutGroupName(this.SetLenguageButton, "Proofing 2");
			this.SetLenguageButton.Location = new System.Drawing.Point(352, 2);
			this.SetLenguageButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.SetLenguageButton.Name = "SetLenguageButton";
			this.SetLenguageButton.Padding = new System.Windows.Forms.Padding(3);
			this.SetLenguageButton.ScreenTip.Caption = "Set Language";
			this.SetLenguageButton.ScreenTip.Text = "Set the language used to check the spelling and grammar of the selected text.";
			this.SetLenguageButton.Size = new System.Drawing.Size(76, 0);
			this.SetLenguageButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SetLanguage_Small)});
			this.SetLenguageButton.TabIndex = 5;
			this.SetLenguageButton.Text = "Set Lenguage";
			// 
			// WordCountButton
			// 
			this.WordCountButton.CommandName = "WordCount";
			this.WordCountButton.Id = "7e661390-6d60-4075-a93d-ac8bfb16822b";
			this.WordCountButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			this.WordCountButton.KeyTip = "W";
			this.ProofingGroup.SetLayoutGroupName(this.WordCountButton, "Proofing 2");
			this.WordCountButton.Location = new System.Drawing.Point(430, 2);
			this.WordCountButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.WordCountButton.Name = "WordCountButton";
			this.WordCountButton.Padding = new System.Windows.Forms.Padding(3);
			this.WordCountButton.ScreenTip.Caption = "Word Count";
			this.WordCountButton.ScreenTip.Text = "Find out the number of words, characters, paragraphs, and lines in the document." +
				"\r\n\r\nYou can also find the word count in the status bar at the bottom of the windo" +
				"w.";
			this.WordCountButton.Size = new System.Drawing.Size(66, 0);
			this.WordCountButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WordCount_Small)});
			this.WordCountButton.TabIndex = 6;
			this.WordCountButton.Text = "Word Count";
			// 
			// CommentsGroup
			// 
			this.CommentsGroup.Controls.Add(this.NewCommentButton);
			this.CommentsGroup.Controls.Add(this.DeleteSplitButton);
			this.CommentsGroup.Controls.Add(this.PreviousButton);
			this.CommentsGroup.Controls.Add(this.NextButton);
			this.CommentsGroup.DialogLauncherButtonVisible = false;
			this.CommentsGroup.Id = "07c88ef8-7869-463b-af32-2fd5ce7dfd04";
			this.CommentsGroup.KeyTip = "ZC";
			this.CommentsGroup.Location = new System.Drawing.Point(51, 3);
			this.CommentsGroup.Name = "CommentsGroup";
			this.CommentsGroup.Size = new System.Drawing.Size(92, 0);
			this.CommentsGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Comments_Small)});
			this.CommentsGroup.TabIndex = 1;
			this.CommentsGroup.Text = "Comments";
			// 
			// NewCommentButton
			// 
			this.NewCommentButton.CommandName = "NewComment";
			this.NewCommentButton.Id = "fb00c0ee-991d-4155-a4f9-1e6a725663ed";
			this.NewCommentButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.NewCommentButton.KeyTip = "C";
			this.NewCommentButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NewComment_Large)});
			this.NewCommentButton.Location = new System.Drawing.Point(4, 2);
			this.NewCommentButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.NewCommentButton.Name = "NewCommentButton";
			this.NewCommentButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.NewCommentButton.ScreenTip.Caption = "Insert Comment";
			this.NewCommentButton.ScreenTip.Text = "Add a comment about the selection.";
			this.NewCommentButton.Size = new System.Drawing.Size(48, 0);
			this.NewCommentButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Comments_Small)});
			this.NewCommentButton.TabIndex = 0;
			this.NewCommentButton.Text = "New Comment";
			this.NewCommentButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// DeleteSplitButton
			// 
			this.DeleteSplitButton.ButtonScreenTip.Caption = "Delete Comment";
			this.DeleteSplitButton.ButtonScreenTip.Text = "Delete the selected comment.";
			this.DeleteSplitButton.CommandName = "Delete";
			this.DeleteSplitButton.DropDownKeyTip = "D";
			this.DeleteSplitButton.DropDownScreenTip.Caption = "Delete Comment";
			this.DeleteSplitButton.DropDownScreenTip.Text = "Click here to delete all of the comments in the document or just the ones that are" +
				" shown on the screen.";
			this.DeleteSplitButton.Id = "f241e2e0-724d-4974-b98a-341b7287e1da";
			this.DeleteSplitButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Delete_Large)});
			this.CommentsGroup.SetLayoutGroupName(this.DeleteSplitButton, "Comments");
			this.DeleteSplitButton.Location = new System.Drawing.Point(54, 2);
			this.DeleteSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.DeleteSplitButton.Name = "DeleteSplitButton";
			this.DeleteSplitButton.Popup = this.popupMenu37;
			this.DeleteSplitButton.Size = new System.Drawing.Size(51, 0);
			this.DeleteSplitButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Delete_Small)});
			this.DeleteSplitButton.TabIndex = 1;
			this.DeleteSplitButton.Text = "Delete";
			// 
			// popupMenu37
			// 
			this.popupMenu37.Items.AddRange(new System.Windows.Forms.Control[] {
            this.DeleteButton,
            this.DeleteAllCommentsShownButton,
            this.DeleteAllCommentsInDocumentButton});
			this.popupMenu37.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowAlignedLeft;
			this.popupMenu37.Size = new System.Drawing.Size(100, 100);
			// 
			// DeleteButton
			// 
			this.DeleteButton.CommandName = "DeleteOfDelete";
			this.DeleteButton.Id = "18f3a71a-09cb-4378-8f32-d29084528fc0";
			this.DeleteButton.KeyTip = "D";
			this.DeleteButton.Location = new System.Drawing.Point(2, 2);
			this.DeleteButton.Margin = new System.Windows.Forms.Padding(0);
			this.DeleteButton.Name = "DeleteButton";
			this.DeleteButton.Size = new System.Drawing.Size(219, 21);
			this.DeleteButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Delete_Small)});
			this.DeleteButton.TabIndex = 3;
			this.DeleteButton.Text = "&Delete";
			// 
			// DeleteAllCommentsShownButton
			// 
			this.DeleteAllCommentsShownButton.CommandName = "DeleteAllCommentsShown";
			this.DeleteAllCommentsShownButton.Id = "21c6820b-2a22-4a78-b152-4bf4660df206";
			this.DeleteAllCommentsShownButton.KeyTip = "A";
			this.DeleteAllCommentsShownButton.Location = new System.Drawing.Point(2, 23);
			this.DeleteAllCommentsShownButton.Margin = new System.Windows.Forms.Padding(0);
			this.DeleteAllCommentsShownButton.Name = "DeleteAllCommentsShownButton";
			this.DeleteAllCommentsShownButton.Size = new System.Drawing.Size(219, 21);
			this.DeleteAllCommentsShownButton.TabIndex = 4;
			this.DeleteAllCommentsShownButton.Text = "Delete &All Comments Shown";
			// 
			// DeleteAllCommentsInDocumentButton
			// 
			this.DeleteAllCommentsInDocumentButton.CommandName = "DeleteAllCommentsInDocument";
			this.DeleteAllCommentsInDocumentButton.Id = "d2e9a002-8afd-4000-9024-9ede05139eef";
			this.DeleteAllCommentsInDocumentButton.KeyTip = "O";
			this.DeleteAllCommentsInDocumentButton.Location = new System.Drawing.Point(2, 44);
			this.DeleteAllCommentsInDocumentButton.Margin = new System.Windows.Forms.Padding(0);
			this.DeleteAllCommentsInDocumentButton.Name = "DeleteAllCommentsInDocumentButton";
			this.DeleteAllCommentsInDocumentButton.Size = new System.Drawing.Size(219, 21);
			this.DeleteAllCommentsInDocumentButton.TabIndex = 5;
			this.DeleteAllCommentsInDocumentButton.Text = "Delete All C&omments in Document";
			// 
			// PreviousButton
			// 
			this.PreviousButton.CommandName = "PreviousButton";
			this.PreviousButton.Id = "1b4eb04b-9fda-45b1-8321-15123f4850f3";
			this.PreviousButton.KeyTip = "V";
			this.PreviousButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Previous_Large)});
			this.CommentsGroup.SetLayoutGroupName(this.PreviousButton, "Comments");
			this.PreviousButton.Location = new System.Drawing.Point(107, 2);
			this.PreviousButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PreviousButton.Name = "PreviousButton";
			this.PreviousButton.Padding = new System.Windows.Forms.Padding(3);
			this.PreviousButton.ScreenTip.Caption = "Previous Comment";
			this.PreviousButton.ScreenTip.Text = "Navigate to the previous comment in the document.";
			this.PreviousButton.Size = new System.Drawing.Size(50, 0);
			this.PreviousButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Previous_Small)});
			this.PreviousButton.TabIndex = 2;
			this.PreviousButton.Text = "Previous";
			// 
			// NextButton
			// 
			this.NextButton.CommandName = "NextButton";
			this.NextButton.Id = "9831b879-1ed8-4385-b5e2-47a4509d7351";
			this.NextButton.KeyTip = "N";
			this.NextButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Next_Large)});
			this.CommentsGroup.SetLayoutGroupName(this.NextButton, "Comments");
			this.NextButton.Location = new System.Drawing.Point(159, 2);
			this.NextButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.NextButton.Name = "NextButton";
			this.NextButton.Padding = new System.Windows.Forms.Padding(3);
			this.NextButton.ScreenTip.Caption = "Next Comment";
			this.NextButton.ScreenTip.Text = "Navigate to the next comment in the document.";
			this.NextButton.Size = new System.Drawing.Size(31, 0);
			this.NextButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Next_Small)});
			this.NextButton.TabIndex = 3;
			this.NextButton.Text = "Next";
			// 
			// TrackingGroup
			// 
			this.TrackingGroup.Controls.Add(this.TrackChangesSplitButton);
			this.TrackingGroup.Controls.Add(this.BalloonsDropDown);
			this.TrackingGroup.Controls.Add(this.DisplayForReviewComboBox);
			this.TrackingGroup.Controls.Add(this.ShowMarkupSplitButton);
			this.TrackingGroup.Controls.Add(this.ReviewingPaneDropDown);
			this.TrackingGroup.DialogLauncherButtonVisible = false;
			this.TrackingGroup.Id = "569838cc-7da0-4b82-b983-a083c15e716d";
			this.TrackingGroup.KeyTip = "ZT";
			this.TrackingGroup.Location = new System.Drawing.Point(145, 3);
			this.TrackingGroup.Name = "TrackingGroup";
			this.TrackingGroup.Size = new System.Drawing.Size(277, 0);
			this.TrackingGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Tracking_Small)});
			this.TrackingGroup.TabIndex = 2;
			this.TrackingGroup.Text = "Tracking";
			// 
			// TrackChangesSplitButton
			// 
			this.TrackChangesSplitButton.ButtonScreenTip.Caption = "Track Changes";
			this.TrackChangesSplitButton.ButtonScreenTip.Text = "Track all changes made to the document, including insertions, deletions, and form" +
				"atting changes.";
			this.TrackChangesSplitButton.CommandName = "TrackChanges";
			this.TrackChangesSplitButton.DropDownKeyTip = "G";
			this.TrackChangesSplitButton.DropDownScreenTip.Caption = "Track Changes";
			this.TrackChangesSplitButton.DropDownScreenTip.Text = "Track all changes made to the document, including insertions, deletions, and form" +
				"atting changes.";
			this.TrackChangesSplitButton.Id = "b875774c-3819-47f2-a8d6-b571226f096e";
			this.TrackChangesSplitButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.TrackChangesSplitButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TrackChanges_Large)});
			this.TrackChangesSplitButton.Location = new System.Drawing.Point(4, 2);
			this.TrackChangesSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TrackChangesSplitButton.Name = "TrackChangesSplitButton";
			this.TrackChangesSplitButton.Popup = this.popupMenu36;
			this.TrackChangesSplitButton.Size = new System.Drawing.Size(56, 0);
			this.TrackChangesSplitButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TrackChanges_Small)});
			this.TrackChangesSplitButton.TabIndex = 0;
			this.TrackChangesSplitButton.Text = "Track Changes";
			// 
			// popupMenu36
			// 
			this.popupMenu36.Items.AddRange(new System.Windows.Forms.Control[] {
            this.TrackChangesButton,
            this.ChangeTrackingOptionsButton,
            this.ChangeUserNameButton});
			this.popupMenu36.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowAlignedLeft;
			this.popupMenu36.Size = new System.Drawing.Size(100, 100);
			// 
			// TrackChangesButton
			// 
			this.TrackChangesButton.CommandName = "TrackChangesOfTrackChanges";
			this.TrackChangesButton.Id = "5365f825-de0b-47a6-8936-426bf76c9c79";
			this.TrackChangesButton.KeyTip = "G";
			this.TrackChangesButton.Location = new System.Drawing.Point(2, 2);
			this.TrackChangesButton.Margin = new System.Windows.Forms.Padding(0);
			this.TrackChangesButton.Name = "TrackChangesButton";
			this.TrackChangesButton.Size = new System.Drawing.Size(189, 21);
			this.TrackChangesButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Tracking_Small)});
			this.TrackChangesButton.TabIndex = 3;
			this.TrackChangesButton.Text = "Track Chan&ges";
			// 
			// ChangeTrackingOptionsButton
			// 
			this.ChangeTrackingOptionsButton.CommandName = "ChangeTrackingOptions";
			this.ChangeTrackingOptionsButton.Id = "3e6d26c0-c0a8-4aca-bdf9-4f7586c5f1d1";
			this.ChangeTrackingOptionsButton.KeyTip = "O";
			this.ChangeTrackingOptionsButton.Location = new System.Drawing.Point(2, 23);
			this.ChangeTrackingOptionsButton.Margin = new System.Windows.Forms.Padding(0);
			this.ChangeTrackingOptionsButton.Name = "ChangeTrackingOptionsButton";
			this.ChangeTrackingOptionsButton.Size = new System.Drawing.Size(189, 21);
			this.ChangeTrackingOptionsButton.TabIndex = 4;
			this.ChangeTrackingOptionsButton.Text = "Change Tracking &Options...";
			// 
			// ChangeUserNameButton
			// 
			this.ChangeUserNameButton.CommandName = "ChangeUserName";
			this.ChangeUserNameButton.Id = "8a917935-1475-4ef7-b916-28887ed2dd07";
			this.ChangeUserNameButton.KeyTip = "U";
			this.ChangeUserNameButton.Location = new System.Drawing.Point(2, 44);
			this.ChangeUserNameButton.Margin = new System.Windows.Forms.Padding(0);
			this.ChangeUserNameButton.Name = "ChangeUserNameButton";
			this.ChangeUserNameButton.Size = new System.Drawing.Size(189, 21);
			this.ChangeUserNameButton.TabIndex = 5;
			this.ChangeUserNameButton.Text = "Change &User Name...";
			// 
			// BalloonsDropDown
			// 
			this.BalloonsDropDown.CommandName = "Balloons";
			this.BalloonsDropDown.Id = "9e398e77-9994-4804-9402-67e7cbcdf971";
			this.BalloonsDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.BalloonsDropDown.KeyTip = "TB";
			this.BalloonsDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Balloons_Large)});
			this.BalloonsDropDown.Location = new System.Drawing.Point(62, 2);
			this.BalloonsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.BalloonsDropDown.Name = "BalloonsDropDown";
			this.BalloonsDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			this.BalloonsDropDown.Popup = this.popupMenu35;
			this.BalloonsDropDown.ScreenTip.Caption = "Balloons";
			this.BalloonsDropDown.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BalloonsOfScreenTip_Large;
			this.BalloonsDropDown.ScreenTip.Text = "Choose how to show revisions to the document.\r\n\r\nYou can show revisions as balloon" +
				"s in the margins of the document or show them directly within the document itse" +
				"lf.";
			this.BalloonsDropDown.Size = new System.Drawing.Size(46, 0);
			this.BalloonsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Balloons_Small)});
			this.BalloonsDropDown.TabIndex = 1;
			this.BalloonsDropDown.Text = "Balloons";
			// 
			// popupMenu35
			// 
			this.popupMenu35.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ShowRevisionsInBallonsToggleButton,
            this.ShowAllRevisionsInlineToggleButton,
            this.ShowOnlyCommentsAndFormattingInBallonsToggleButton});
			this.popupMenu35.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowAlignedLeft;
			this.popupMenu35.Size = new System.Drawing.Size(100, 100);
			// 
			// ShowRevisionsInBallonsToggleButton
			// 
			this.ShowRevisionsInBallonsToggleButton.CommandName = "ShowRevisionsInBalloons";
			this.ShowRevisionsInBallonsToggleButton.Id = "5c32c6a7-4125-4e57-9304-860d614c7f65";
			this.ShowRevisionsInBallonsToggleButton.KeyTip = "B";
			this.ShowRevisionsInBallonsToggleButton.Location = new System.Drawing.Point(2, 2);
			this.ShowRevisionsInBallonsToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.ShowRevisionsInBallonsToggleButton.Name = "ShowRevisionsInBallonsToggleButton";
			this.ShowRevisionsInBallonsToggleButton.Size = new System.Drawing.Size(280, 21);
			this.ShowRevisionsInBallonsToggleButton.TabIndex = 3;
			this.ShowRevisionsInBallonsToggleButton.Text = "Show Revisions in &Balloons";
			// 
			// ShowAllRevisionsInlineToggleButton
			// 
			this.ShowAllRevisionsInlineToggleButton.CommandName = "ShowAllRevisionsInline";
			this.ShowAllRevisionsInlineToggleButton.Id = "de92ca98-588b-4535-878e-db7442342b79";
			this.ShowAllRevisionsInlineToggleButton.KeyTip = "I";
			this.ShowAllRevisionsInlineToggleButton.Location = new System.Drawing.Point(2, 23);
			this.ShowAllRevisionsInlineToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.ShowAllRevisionsInlineToggleButton.Name = "ShowAllRevisionsInlineToggleButton";
			this.ShowAllRevisionsInlineToggleButton.Size = new System.Drawing.Size(280, 21);
			this.ShowAllRevisionsInlineToggleButton.TabIndex = 4;
			this.ShowAllRevisionsInlineToggleButton.Text = "Show All Rev&isions Inline";
			// 
			// ShowOnlyCommentsAndFormattingInBallonsToggleButton
			// 
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.CommandName = "ShowOnlyCommentsAndFormattingInBalloons";
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.Id = "d82ef6f1-9406-47b9-b5ef-df3b2348a4e7";
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.KeyTip = "C";
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.Location = new System.Drawing.Point(2, 44);
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.Name = "ShowOnlyCommentsAndFormattingInBallonsToggleButton";
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.Size = new System.Drawing.Size(280, 21);
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.TabIndex = 5;
			this.ShowOnlyCommentsAndFormattingInBallonsToggleButton.Text = "Show Only &Comments and Formatting in Ballons";
			// 
			// DisplayForReviewComboBox
			// 
			this.DisplayForReviewComboBox.CommandName = "DisplayForReview";
			this.DisplayForReviewComboBox.DrawMode = System.Windows.Forms.DrawMode.Normal;
			this.DisplayForReviewComboBox.DroppedDown = false;
			this.DisplayForReviewComboBox.FormatInfo = null;
			this.DisplayForReviewComboBox.FormatString = "";
			this.DisplayForReviewComboBox.FormattingEnabled = false;
			this.DisplayForReviewComboBox.Id = "580b11c7-2b73-4c68-ae6a-6529bbefeef2";
			this.DisplayForReviewComboBox.InformativenessFixedLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithImage";
			this.DisplayForReviewComboBox.Items.AddRange(new object[] {
            "Final Showing Markup",
            "Final",
            "Original Showing Markup",
            "Original"});
			this.DisplayForReviewComboBox.KeyTip = "TD";
			this.DisplayForReviewComboBox.LabelText = "";
			this.DisplayForReviewComboBox.Location = new System.Drawing.Point(110, 2);
			this.DisplayForReviewComboBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.DisplayForReviewComboBox.Name = "DisplayForReviewComboBox";
			this.DisplayForReviewComboBox.ScreenTip.Caption = "Dislplay for Review";
			this.DisplayForReviewComboBox.ScreenTip.Text = resources.GetString("DisplayForReviewComboBox.ScreenTip.Text");
			this.DisplayForReviewComboBox.Size = new System.Drawing.Size(143, 19);
			this.DisplayForReviewComboBox.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DisplayForReview_Small)});
			this.DisplayForReviewComboBox.Sorted = false;
			this.DisplayForReviewComboBox.TabIndex = 2;
			this.DisplayForReviewComboBox.Text = "Final Showing Markup";
			this.DisplayForReviewComboBox.TextEditorWidth = 124;
			// 
			// ShowMarkupSplitButton
			// 
			this.ShowMarkupSplitButton.ButtonScreenTip.Caption = "Show Markup";
			this.ShowMarkupSplitButton.ButtonScreenTip.Text = "Choose what kind of markup to show in the document.\r\n\r\nYou can hide or show comm" +
				"ents, insertions and deletions, formatting changes, and other kinds of markup.";
			this.ShowMarkupSplitButton.CommandName = "ShowMarkup";
			this.ShowMarkupSplitButton.DropDownKeyTip = "TM";
			this.ShowMarkupSplitButton.DropDownScreenTip.Caption = "Show Markup";
			this.ShowMarkupSplitButton.DropDownScreenTip.Text = "Choose what kind of markup to show in the document.\r\n\r\nYou can hide or show comme" +
				"nts, insertions and deletions, formatting changes, and other kinds of markup.";
			this.ShowMarkupSplitButton.Id = "7fe30cf1-902b-47af-89a3-530dbdcec430";
			this.ShowMarkupSplitButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ShowMarkupSplitButton.Location = new System.Drawing.Point(255, 2);
			this.ShowMarkupSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ShowMarkupSplitButton.Name = "ShowMarkupSplitButton";
			this.ShowMarkupSplitButton.Popup = this.popupMenu39;
			this.ShowMarkupSplitButton.Size = new System.Drawing.Size(86, 0);
			this.ShowMarkupSplitButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ShowMarkup_Small)});
			this.ShowMarkupSplitButton.TabIndex = 4;
			this.ShowMarkupSplitButton.Text = "Show Markup";
			// 
			// popupMenu39
			// 
			this.popupMenu39.Items.AddRange(new System.Windows.Forms.Control[] {
            this.CommentsToggleButton,
            this.InkToggleButton,
            this.InsertionsAndDeletionsToggleButton,
            this.FormattingToggleButton,
            this.ReviewersDropDown});
			this.popupMenu39.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowAlignedLeft;
			this.popupMenu39.Size = new System.Drawing.Size(100, 100);
			// 
			// CommentsToggleButton
			// 
			this.CommentsToggleButton.CommandName = "CommentsOfShowMarkup";
			this.CommentsToggleButton.Id = "5e5ada20-d1d9-46d4-a593-d0c391426d39";
			this.CommentsToggleButton.KeyTip = "C";
			this.CommentsToggleButton.Location = new System.Drawing.Point(2, 2);
			this.CommentsToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.CommentsToggleButton.Name = "CommentsToggleButton";
			this.CommentsToggleButton.Size = new System.Drawing.Size(172, 21);
			this.CommentsToggleButton.TabIndex = 3;
			this.CommentsToggleButton.Text = "&Comments";
			// 
			// InkToggleButton
			// 
			this.InkToggleButton.CommandName = "Ink";
			this.InkToggleButton.Id = "0330cfd5-1259-45d7-a7ba-8fe7adcc10a2";
			this.InkToggleButton.KeyTip = "K";
			this.InkToggleButton.Location = new System.Drawing.Point(2, 23);
			this.InkToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.InkToggleButton.Name = "InkToggleButton";
			this.InkToggleButton.Size = new System.Drawing.Size(172, 21);
			this.InkToggleButton.TabIndex = 4;
			this.InkToggleButton.Text = "In&k";
			// 
			// InsertionsAndDeletionsToggleButton
			// 
			this.InsertionsAndDeletionsToggleButton.CommandName = "InsertionsAndDeletions";
			this.InsertionsAndDeletionsToggleButton.Id = "651e777b-be3d-473b-9888-65531fa8eb4e";
			this.InsertionsAndDeletionsToggleButton.KeyTip = "I";
			this.InsertionsAndDeletionsToggleButton.Location = new System.Drawing.Point(2, 44);
			this.InsertionsAndDeletionsToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.InsertionsAndDeletionsToggleButton.Name = "InsertionsAndDeletionsToggleButton";
			this.InsertionsAndDeletionsToggleButton.Size = new System.Drawing.Size(172, 21);
			this.InsertionsAndDeletionsToggleButton.TabIndex = 5;
			this.InsertionsAndDeletionsToggleButton.Text = "&Insertions and Deletions";
			// 
			// FormattingToggleButton
			// 
			this.FormattingToggleButton.CommandName = "Formatting";
			this.FormattingToggleButton.Id = "c9e3d202-964a-4c0c-994e-46da7002043b";
			this.FormattingToggleButton.KeyTip = "F";
			this.FormattingToggleButton.Location = new System.Drawing.Point(2, 65);
			this.FormattingToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.FormattingToggleButton.Name = "FormattingToggleButton";
			this.FormattingToggleButton.Size = new System.Drawing.Size(172, 21);
			this.FormattingToggleButton.TabIndex = 6;
			this.FormattingToggleButton.Text = "&Formatting";
			// 
			// ReviewersDropDown
			// 
			this.ReviewersDropDown.CommandName = "Reviewers";
			this.ReviewersDropDown.Id = "2304aec8-a146-4871-bd68-557dbd87022a";
			this.ReviewersDropDown.KeyTip = "R";
			this.ReviewersDropDown.Location = new System.Drawing.Point(2, 86);
			this.ReviewersDropDown.Margin = new System.Windows.Forms.Padding(0);
			this.ReviewersDropDown.Name = "ReviewersDropDown";
			this.ReviewersDropDown.Popup = this.popupMenu40;
			this.ReviewersDropDown.Size = new System.Drawing.Size(172, 21);
			this.ReviewersDropDown.TabIndex = 7;
			this.ReviewersDropDown.Text = "&Reviewers";
			this.ReviewersDropDown.TogglePopupByClickWhenOpen = false;
			// 
			// popupMenu40
			// 
			this.popupMenu40.Items.AddRange(new System.Windows.Forms.Control[] {
            this.AllReviewersToggleButton,
            this.separator8,
            this.Item1OfReviewersToggleButton});
			this.popupMenu40.PlacementMode = Elegant.Ui.PopupPlacementMode.RightAlignedTop;
			this.popupMenu40.Size = new System.Drawing.Size(100, 100);
			// 
			// AllReviewersToggleButton
			// 
			this.AllReviewersToggleButton.CommandName = "AllReviewers";
			this.AllReviewersToggleButton.Id = "54656747-4169-49b2-b42d-b5d1a8526426";
			this.AllReviewersToggleButton.KeyTip = "A";
			this.AllReviewersToggleButton.Location = new System.Drawing.Point(2, 2);
			this.AllReviewersToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.AllReviewersToggleButton.Name = "AllReviewersToggleButton";
			this.AllReviewersToggleButton.Size = new System.Drawing.Size(123, 21);
			this.AllReviewersToggleButton.TabIndex = 3;
			this.AllReviewersToggleButton.Text = "&All Reviewers";
			// 
			// separator8
			// 
			this.separator8.Id = "e2ae9cc5-bfab-4b77-9c69-825877ac948b";
			this.separator8.Location = new System.Drawing.Point(2, 23);
			this.separator8.Margin = new System.Windows.Forms.Padding(0);
			this.separator8.Name = "separator8";
			this.separator8.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
			this.separator8.Size = new System.Drawing.Size(123, 5);
			this.separator8.TabIndex = 4;
			this.separator8.Text = "separator8";
			// 
			// Item1OfReviewersToggleButton
			// 
			this.Item1OfReviewersToggleButton.CommandName = "Item1OfReviewers";
			this.Item1OfReviewersToggleButton.Id = "87e4724b-c833-487f-ba0b-04993dd616e0";
			this.Item1OfReviewersToggleButton.KeyTip = "1";
			this.Item1OfReviewersToggleButton.Location = new System.Drawing.Point(2, 28);
			this.Item1OfReviewersToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item1OfReviewersToggleButton.Name = "Item1OfReviewersToggleButton";
			this.Item1OfReviewersToggleButton.Size = new System.Drawing.Size(123, 21);
			this.Item1OfReviewersToggleButton.TabIndex = 5;
			this.Item1OfReviewersToggleButton.Text = "Item 1";
			// 
			// ReviewingPaneDropDown
			// 
			this.ReviewingPaneDropDown.CommandName = "ReviewingPane";
			this.ReviewingPaneDropDown.Id = "06b283c0-513a-486f-b743-94d10be909b2";
			this.ReviewingPaneDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.ReviewingPaneDropDown.KeyTip = "TP";
			this.ReviewingPaneDropDown.Location = new System.Drawing.Point(343, 2);
			this.ReviewingPaneDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ReviewingPaneDropDown.Name = "ReviewingPaneDropDown";
			this.ReviewingPaneDropDown.Padding = new System.Windows.Forms.Padding(3);
			this.ReviewingPaneDropDown.Popup = this.popupMenu34;
			this.ReviewingPaneDropDown.ScreenTip.Caption = "Reviewing Pane";
			this.ReviewingPaneDropDown.ScreenTip.Text = "Show revisions in a separate window.";
			this.ReviewingPaneDropDown.Size = new System.Drawing.Size(95, 0);
			this.ReviewingPaneDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReviewingPane_Small)});
			this.ReviewingPaneDropDown.TabIndex = 3;
			this.ReviewingPaneDropDown.Text = "Reviewing Pane";
			// 
			// popupMenu34
			// 
			this.popupMenu34.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ReviewingPaneVerticalButton,
            this.ReviewingPaneHorizontalButton});
			this.popupMenu34.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowAlignedLeft;
			this.popupMenu34.Size = new System.Drawing.Size(100, 100);
			// 
			// ReviewingPaneVerticalButton
			// 
			this.ReviewingPaneVerticalButton.CommandName = "ReviewingPaneVertical";
			this.ReviewingPaneVerticalButton.Id = "145effd4-77b4-44f7-98de-ab03a8fe8778";
			this.ReviewingPaneVerticalButton.KeyTip = "V";
			this.ReviewingPaneVerticalButton.Location = new System.Drawing.Point(2, 2);
			this.ReviewingPaneVerticalButton.Margin = new System.Windows.Forms.Padding(0);
			this.ReviewingPaneVerticalButton.Name = "ReviewingPaneVerticalButton";
			this.ReviewingPaneVerticalButton.Size = new System.Drawing.Size(196, 21);
			this.ReviewingPaneVerticalButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReviewingPane_Small)});
			this.ReviewingPaneVerticalButton.TabIndex = 3;
			this.ReviewingPaneVerticalButton.Text = "Reviewing Pane &Vertical...";
			// 
			// ReviewingPaneHorizontalButton
			// 
			this.ReviewingPaneHorizontalButton.CommandName = "ReviewingPaneHorizontal";
			this.ReviewingPaneHorizontalButton.Id = "1494530c-5710-43b3-9823-9903af964522";
			this.ReviewingPaneHorizontalButton.KeyTip = "H";
			this.ReviewingPaneHorizontalButton.Location = new System.Drawing.Point(2, 23);
			this.ReviewingPaneHorizontalButton.Margin = new System.Windows.Forms.Padding(0);
			this.ReviewingPaneHorizontalButton.Name = "ReviewingPaneHorizontalButton";
			this.ReviewingPaneHorizontalButton.Size = new System.Drawing.Size(196, 21);
			this.ReviewingPaneHorizontalButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReviewingPaneVertical_Small)});
			this.ReviewingPaneHorizontalButton.TabIndex = 4;
			this.ReviewingPaneHorizontalButton.Text = "Reviewing Pane &Horizontal...";
			// 
			// ChangesGroup
			// 
			this.ChangesGroup.Controls.Add(this.AcceptSplitButton);
			this.ChangesGroup.Controls.Add(this.RejectSplitButton);
			this.ChangesGroup.Controls.Add(this.PreviousOfChangesButton);
			this.ChangesGroup.Controls.Add(this.NextOfChangesButton);
			this.ChangesGroup.DialogLauncherButtonVisible = false;
			this.ChangesGroup.Id = "bc410cdc-171c-4bf2-91d9-e3729d8ca969";
			this.ChangesGroup.KeyTip = "ZH";
			this.ChangesGroup.Location = new System.Drawing.Point(424, 3);
			this.ChangesGroup.Name = "ChangesGroup";
			this.ChangesGroup.Size = new System.Drawing.Size(86, 0);
			this.ChangesGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Reject_Small)});
			this.ChangesGroup.TabIndex = 3;
			this.ChangesGroup.Text = "Changes";
			// 
			// AcceptSplitButton
			// 
			this.AcceptSplitButton.ButtonScreenTip.Caption = "Accept and Move to Next";
			this.AcceptSplitButton.ButtonScreenTip.Text = "Accept the current change and move to the next proposed change.\r\n\r\nClick the arro" +
				"w to accept many changes at once.";
			this.AcceptSplitButton.CommandName = "Accept";
			this.AcceptSplitButton.DropDownKeyTip = "A";
			this.AcceptSplitButton.DropDownScreenTip.Caption = "Accept and Move to Next";
			this.AcceptSplitButton.DropDownScreenTip.Text = "Click here to acccess other options such as acceptiong all changes in the documen" +
				"t.";
			this.AcceptSplitButton.Id = "50d060f0-1f4f-411c-a40a-74851bff57b8";
			this.AcceptSplitButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.AcceptSplitButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Accept_Large)});
			this.AcceptSplitButton.Location = new System.Drawing.Point(4, 2);
			this.AcceptSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AcceptSplitButton.Name = "AcceptSplitButton";
			this.AcceptSplitButton.Popup = this.popupMenu33;
			this.AcceptSplitButton.Size = new System.Drawing.Size(42, 0);
		}
	}
}
