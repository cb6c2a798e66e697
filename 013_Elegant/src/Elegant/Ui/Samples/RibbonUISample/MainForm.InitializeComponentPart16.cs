/*
 * Sets up the ribbon groups for contents, footnotes, citations, captions, index and authorities,
 * with their popup menus, then starts the review tab.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.RibbonUISample.Properties;

namespace Elegant.Ui.Samples.RibbonUISample {
	/// <summary>
	/// The main form of the application.
	/// </summary>
	public partial class MainForm {
		#region Methods
		#region Ctor
		/// <summary>
		/// Two screen tip texts come from the MainForm resource table rather than literals.
		/// </summary>
		private void InitializeComponentPart16() {
			var resources = new ComponentResourceManager(typeof(MainForm));

			Item1OfTableOfContentsButton.Margin = new Padding(0);
			Item1OfTableOfContentsButton.Name = "Item1OfTableOfContentsButton";
			Item1OfTableOfContentsButton.Size = new Size(138, 21);
			Item1OfTableOfContentsButton.TabIndex = 3;
			Item1OfTableOfContentsButton.Text = "Item 1";
			Item2OfTableOfContentsButton.Id = "b9e5eebd-a4f3-400e-8865-aed5e331eba6";
			Item2OfTableOfContentsButton.KeyTip = "2";
			Item2OfTableOfContentsButton.Location = new Point(2, 23);
			Item2OfTableOfContentsButton.Margin = new Padding(0);
			Item2OfTableOfContentsButton.Name = "Item2OfTableOfContentsButton";
			Item2OfTableOfContentsButton.Size = new Size(138, 21);
			Item2OfTableOfContentsButton.TabIndex = 4;
			Item2OfTableOfContentsButton.Text = "Item 2";
			Item3OfTableOfContentsButton.Id = "24541485-2366-4492-8edd-4bb9b193dbda";
			Item3OfTableOfContentsButton.KeyTip = "3";
			Item3OfTableOfContentsButton.Location = new Point(2, 44);
			Item3OfTableOfContentsButton.Margin = new Padding(0);
			Item3OfTableOfContentsButton.Name = "Item3OfTableOfContentsButton";
			Item3OfTableOfContentsButton.Size = new Size(138, 21);
			Item3OfTableOfContentsButton.TabIndex = 5;
			Item3OfTableOfContentsButton.Text = "Item 3";
			AddTextDropDown.CommandName = "AddText";
			AddTextDropDown.Id = "1a79a08b-ab3c-432b-8527-c3faaa0a6f5f";
			AddTextDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			AddTextDropDown.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			AddTextDropDown.KeyTip = "A";
			TableOfContentsGroup.SetLayoutGroupName(AddTextDropDown, "TableOfContents");
			AddTextDropDown.Location = new Point(62, 2);
			AddTextDropDown.Margin = new Padding(1, 0, 1, 0);
			AddTextDropDown.Name = "AddTextDropDown";
			AddTextDropDown.Padding = new Padding(3);
			AddTextDropDown.Popup = popupMenu27;
			AddTextDropDown.ScreenTip.Caption = "Add Text";
			AddTextDropDown.ScreenTip.Text = "Add the current paragraph as an entry in the Table of Contents.";
			AddTextDropDown.Size = new Size(60, 0);
			AddTextDropDown.SmallImages.Images.AddRange(new[] {
																  new ControlImage("Normal", Resources.AddText_Small),
															  });
			AddTextDropDown.TabIndex = 1;
			AddTextDropDown.Text = "Add Text";
			TableOfContentsGroup.SetVerticallyDistributed(AddTextDropDown, true);
			popupMenu27.Items.AddRange(new[] {
												 DoNotShowInTableOfContentsToggleButton,
												 Level1ToggleButton,
												 Level2ToggleButton,
												 Level3ToggleButton
											 });
			popupMenu27.PlacementMode = PopupPlacementMode.RightDown;
			popupMenu27.Size = new Size(100, 100);
			DoNotShowInTableOfContentsToggleButton.CommandName = "DoNotShowInTableOfContents";
			DoNotShowInTableOfContentsToggleButton.Id = "7537f915-0bbb-4103-a05b-bc930e7047ef";
			DoNotShowInTableOfContentsToggleButton.Location = new Point(2, 2);
			DoNotShowInTableOfContentsToggleButton.Margin = new Padding(0);
			DoNotShowInTableOfContentsToggleButton.Name = "DoNotShowInTableOfContentsToggleButton";
			DoNotShowInTableOfContentsToggleButton.Size = new Size(221, 21);
			DoNotShowInTableOfContentsToggleButton.TabIndex = 3;
			DoNotShowInTableOfContentsToggleButton.Text = "Do Not Show in Table of Contents";
			Level1ToggleButton.CommandName = "Level1OfAddText";
			Level1ToggleButton.Id = "6ceb6b65-ce39-43bf-a059-444e91c8329a";
			Level1ToggleButton.Location = new Point(2, 23);
			Level1ToggleButton.Margin = new Padding(0);
			Level1ToggleButton.Name = "Level1ToggleButton";
			Level1ToggleButton.Size = new Size(221, 21);
			Level1ToggleButton.TabIndex = 4;
			Level1ToggleButton.Text = "Level 1";
			Level2ToggleButton.CommandName = "Level2OfAddText";
			Level2ToggleButton.Id = "cd8d9a10-4ddb-424e-9431-5efb3b852066";
			Level2ToggleButton.Location = new Point(2, 44);
			Level2ToggleButton.Margin = new Padding(0);
			Level2ToggleButton.Name = "Level2ToggleButton";
			Level2ToggleButton.Size = new Size(221, 21);
			Level2ToggleButton.TabIndex = 5;
			Level2ToggleButton.Text = "Level 2";
			Level3ToggleButton.CommandName = "Level3OfAddText";
			Level3ToggleButton.Id = "85676452-1677-468a-b2e3-5f6930466edd";
			Level3ToggleButton.Location = new Point(2, 65);
			Level3ToggleButton.Margin = new Padding(0);
			Level3ToggleButton.Name = "Level3ToggleButton";
			Level3ToggleButton.Size = new Size(221, 21);
			Level3ToggleButton.TabIndex = 6;
			Level3ToggleButton.Text = "Level 3";
			UpdateTableButton.CommandName = "UpdateTableOfTableOfContents";
			UpdateTableButton.Id = "34c5c450-c48a-4491-bd19-dd98f0845c01";
			UpdateTableButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			UpdateTableButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			UpdateTableButton.KeyTip = "U";
			TableOfContentsGroup.SetLayoutGroupName(UpdateTableButton, "TableOfContents");
			UpdateTableButton.Location = new Point(124, 2);
			UpdateTableButton.Margin = new Padding(1, 0, 1, 0);
			UpdateTableButton.Name = "UpdateTableButton";
			UpdateTableButton.Padding = new Padding(3);
			UpdateTableButton.ScreenTip.Caption = "Update Table";
			UpdateTableButton.ScreenTip.Text = "Update the Table of Contents so that all the entries refer to the correct page" +
				" number.";
			UpdateTableButton.Size = new Size(74, 0);
			UpdateTableButton.SmallImages.Images.AddRange(new[] {
																	new ControlImage("Normal", Resources.Update_Small),
																});
			UpdateTableButton.TabIndex = 2;
			UpdateTableButton.Text = "Update Table";
			TableOfContentsGroup.SetVerticallyDistributed(UpdateTableButton, true);

			FootnotesGroup.Controls.Add(this.InsertFootnoteButton);
			FootnotesGroup.Controls.Add(this.InsertEndnoteButton);
			FootnotesGroup.Controls.Add(this.NextFootnoteSplitButton);
			FootnotesGroup.Controls.Add(this.ShowNotesButton);
			FootnotesGroup.DialogLauncherButtonKeyTip = "Q";
			FootnotesGroup.DialogLauncherButtonScreenTip.Caption = "Footnote && Endnote";
			FootnotesGroup.DialogLauncherButtonScreenTip.Image = Resources.FootnoteEndnote_ScreenTip;
			FootnotesGroup.DialogLauncherButtonScreenTip.Text = "Show the Footnote and Endnote dialog box.";
			FootnotesGroup.Id = "829fb746-9aef-4893-a3e9-9dd6cdb30db9";
			FootnotesGroup.KeyTip = "ZF";
			FootnotesGroup.Location = new Point(102, 3);
			FootnotesGroup.Name = "FootnotesGroup";
			FootnotesGroup.Size = new Size(90, 0);
			FootnotesGroup.SmallImages.Images.AddRange(new[] {
																 new ControlImage("Normal", Resources.Footnotes_Small),
															 });
			FootnotesGroup.TabIndex = 1;
			FootnotesGroup.Text = "Footnotes";
			InsertFootnoteButton.CommandName = "InsertFootnote";
			InsertFootnoteButton.Id = "1cbc1092-b09f-4232-84aa-0528d7265e48";
			InsertFootnoteButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			InsertFootnoteButton.KeyTip = "F";
			InsertFootnoteButton.LargeImages.Images.AddRange(new[] {
																	   new ControlImage("Normal", Resources.InsertFootnote_Large),
																   });
			InsertFootnoteButton.Location = new Point(4, 2);
			InsertFootnoteButton.Margin = new Padding(1, 0, 1, 0);
			InsertFootnoteButton.Name = "InsertFootnoteButton";
			InsertFootnoteButton.Padding = new Padding(2, 4, 2, 2);
			InsertFootnoteButton.ScreenTip.Caption = "Insert Footnote";
			InsertFootnoteButton.ScreenTip.Text = "Add a footnote to the document.\r\n\r\nFootnotes are automatically renumbered as yuo" +
				" move text around the document.";
			InsertFootnoteButton.Size = new Size(46, 0);
			InsertFootnoteButton.SmallImages.Images.AddRange(new[] {
																	   new ControlImage("Normal", Resources.Footnotes_Small),
																   });
			InsertFootnoteButton.TabIndex = 0;
			InsertFootnoteButton.Text = "Insert Footnote";
			InsertEndnoteButton.CommandName = "InsertEndnote";
			InsertEndnoteButton.Id = "9d5cceca-a1d1-464d-b910-bfd6a9ff1d62";
			InsertEndnoteButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
			InsertEndnoteButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			InsertEndnoteButton.KeyTip = "E";
			FootnotesGroup.SetLayoutGroupName(InsertEndnoteButton, "Footnotes");
			InsertEndnoteButton.Location = new Point(52, 2);
			InsertEndnoteButton.Margin = new Padding(1, 0, 1, 0);
			InsertEndnoteButton.Name = "InsertEndnoteButton";
			InsertEndnoteButton.Padding = new Padding(3);
			InsertEndnoteButton.ScreenTip.Caption = "Insert Endnote";
			InsertEndnoteButton.ScreenTip.Text = "Add an endnote to the document.\r\n\r\nEndnotes are placed at the end of the document.";
			InsertEndnoteButton.Size = new Size(78, 0);
			InsertEndnoteButton.SmallImages.Images.AddRange(new[] {
																	  new ControlImage("Normal", Resources.InsertEndnote_Small),
																  });
			InsertEndnoteButton.TabIndex = 1;
			InsertEndnoteButton.Text = "Insert Endnote";
			NextFootnoteSplitButton.ButtonScreenTip.Caption = "Next Footnote";
			NextFootnoteSplitButton.ButtonScreenTip.Text = "Navigate to the next footnote in the document.\r\n\r\nClick the arrow to navigate t" +
				"o the previous footnote in the document, or to navigate to the next or previou" +
				"s endnote.";
			NextFootnoteSplitButton.CommandName = "NextFootnote";
			NextFootnoteSplitButton.DropDownKeyTip = "O";
			NextFootnoteSplitButton.DropDownScreenTip.Caption = "Next Footnote";
			NextFootnoteSplitButton.DropDownScreenTip.Text = "Click here to navigate to the previous footnote in the document, or to navigate t" +
				"o the next or previous endnote.";
			NextFootnoteSplitButton.Id = "da1016c8-eb05-4a7b-8236-3698b3737bff";
			NextFootnoteSplitButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			FootnotesGroup.SetLayoutGroupName(NextFootnoteSplitButton, "Footnotes");
			NextFootnoteSplitButton.Location = new Point(132, 2);
			NextFootnoteSplitButton.Margin = new Padding(1, 0, 1, 0);
			NextFootnoteSplitButton.Name = "NextFootnoteSplitButton";
			NextFootnoteSplitButton.Popup = popupMenu26;
			NextFootnoteSplitButton.Size = new Size(87, 0);
			NextFootnoteSplitButton.SmallImages.Images.AddRange(new[] {
																		  new ControlImage("Normal", Resources.NextFootnote_Small),
																	  });
			NextFootnoteSplitButton.TabIndex = 2;
			NextFootnoteSplitButton.Text = "Next Footnote";
			popupMenu26.Items.AddRange(new[] {
												 NextFootnoteButton,
												 PreviousFootnoteButton,
												 NextEndnoteButton,
												 PreviousEndnoteButton
											 });
			popupMenu26.PlacementMode = PopupPlacementMode.RightDown;
			popupMenu26.Size = new Size(100, 100);
			NextFootnoteButton.CommandName = "NextFootnoteOfNextFootnote";
			NextFootnoteButton.Id = "16e544ce-4c55-4e2b-a24b-aba015786010";
			NextFootnoteButton.KeyTip = "N";
			NextFootnoteButton.Location = new Point(2, 2);
			NextFootnoteButton.Margin = new Padding(0);
			NextFootnoteButton.Name = "NextFootnoteButton";
			NextFootnoteButton.Size = new Size(145, 21);
			NextFootnoteButton.SmallImages.Images.AddRange(new[] {
																	 new ControlImage("Normal", Resources.NextFootnote_Small),
																 });
			NextFootnoteButton.TabIndex = 3;
			NextFootnoteButton.Text = "&Next Footnote";
			PreviousFootnoteButton.CommandName = "PreviousFootnoteOfNextFootnote";
			PreviousFootnoteButton.Id = "10147ec9-2527-4363-851b-78ba948cad34";
			PreviousFootnoteButton.KeyTip = "P";
			PreviousFootnoteButton.Location = new Point(2, 23);
			PreviousFootnoteButton.Margin = new Padding(0);
			PreviousFootnoteButton.Name = "PreviousFootnoteButton";
			PreviousFootnoteButton.Size = new Size(145, 21);
			PreviousFootnoteButton.TabIndex = 4;
			PreviousFootnoteButton.Text = "&Previous Footnote";
			NextEndnoteButton.CommandName = "NextEndnoteOfNextFootnote";
			NextEndnoteButton.Id = "5b72593a-f2de-47eb-9cc3-59cc4044f320";
			NextEndnoteButton.KeyTip = "X";
			NextEndnoteButton.Location = new Point(2, 44);
			NextEndnoteButton.Margin = new Padding(0);
			NextEndnoteButton.Name = "NextEndnoteButton";
			NextEndnoteButton.Size = new Size(145, 21);
			NextEndnoteButton.TabIndex = 5;
			NextEndnoteButton.Text = "Ne&xt Endnote";
			PreviousEndnoteButton.CommandName = "PreviousEndnoteOfNextFootnote";
			PreviousEndnoteButton.Id = "79cde225-2310-4093-b264-d4d82314f921";
			PreviousEndnoteButton.KeyTip = "V";
			PreviousEndnoteButton.Location = new Point(2, 65);
			PreviousEndnoteButton.Margin = new Padding(0);
			PreviousEndnoteButton.Name = "PreviousEndnoteButton";
			PreviousEndnoteButton.Size = new Size(145, 21);
			PreviousEndnoteButton.TabIndex = 6;
			PreviousEndnoteButton.Text = "Pre&vious Endnote";
			ShowNotesButton.CommandName = "ShowNotes";
			ShowNotesButton.Id = "77995c82-0785-4be0-aec5-0bd7bb16181e";
			ShowNotesButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			ShowNotesButton.KeyTip = "H";
			FootnotesGroup.SetLayoutGroupName(ShowNotesButton, "Footnotes");
			ShowNotesButton.Location = new Point(221, 2);
			ShowNotesButton.Margin = new Padding(1, 0, 1, 0);
			ShowNotesButton.Name = "ShowNotesButton";
			ShowNotesButton.Padding = new Padding(3);
			ShowNotesButton.ScreenTip.Caption = "Show Notes";
			ShowNotesButton.ScreenTip.Text = "Scroll the document to show where the footnotes or endnotes are located.";
			ShowNotesButton.Size = new Size(67, 0);
			ShowNotesButton.SmallImages.Images.AddRange(new[] {
																  new ControlImage("Normal", Resources.ShowNotes_Small),
															  });
			ShowNotesButton.TabIndex = 3;
			ShowNotesButton.Text = "Show Notes";

			CitationsBibliographyGroup.Controls.Add(this.InsertCitationDropDown);
			CitationsBibliographyGroup.Controls.Add(this.ManageSourcesButton);
			CitationsBibliographyGroup.Controls.Add(this.StyleComboBox);
			CitationsBibliographyGroup.Controls.Add(this.BibliographyDropDown);
			CitationsBibliographyGroup.DialogLauncherButtonVisible = false;
			CitationsBibliographyGroup.Id = "ccc782a6-cbc7-4ded-b41a-1cc0899fcb37";
			CitationsBibliographyGroup.KeyTip = "ZB";
			CitationsBibliographyGroup.Location = new Point(194, 3);
			CitationsBibliographyGroup.Name = "CitationsBibliographyGroup";
			CitationsBibliographyGroup.Size = new Size(170, 0);
			CitationsBibliographyGroup.SmallImages.Images.AddRange(new[] {
																			 new ControlImage("Normal",
																							  Resources.
																								  Citations_Bibliography_Small),
																		 });
			CitationsBibliographyGroup.TabIndex = 2;
			CitationsBibliographyGroup.Text = "Citations && Bibliography";
			InsertCitationDropDown.CommandName = "InsertCitation";
			InsertCitationDropDown.Id = "768d3744-a628-4dfa-9b51-84c4aaf2f1ed";
			InsertCitationDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			InsertCitationDropDown.KeyTip = "C";
			InsertCitationDropDown.LargeImages.Images.AddRange(new[] {
																		 new ControlImage("Normal", Resources.InsertCitation_Large),
																	 });
			InsertCitationDropDown.Location = new Point(4, 2);
			InsertCitationDropDown.Margin = new Padding(1, 0, 1, 0);
			InsertCitationDropDown.Name = "InsertCitationDropDown";
			InsertCitationDropDown.Padding = new Padding(3, 4, 3, 2);
			InsertCitationDropDown.Popup = popupMenu25;
			InsertCitationDropDown.ScreenTip.Caption = "Insert Citation";
			InsertCitationDropDown.ScreenTip.Text = resources.GetString("InsertCitationDropDown.ScreenTip.Text");
			InsertCitationDropDown.Size = new Size(49, 0);
			InsertCitationDropDown.SmallImages.Images.AddRange(new[] {
																		 new ControlImage("Normal",
																						  Resources.Citations_Bibliography_Small),
																	 });
			InsertCitationDropDown.TabIndex = 0;
			InsertCitationDropDown.Text = "Insert Citation";
			popupMenu25.Items.AddRange(new[] {
												 AddNewSourceButton,
												 AddNewPlaceholderButton,
												 SearchLibrariesButton
											 });
			popupMenu25.PlacementMode = PopupPlacementMode.RightDown;
			popupMenu25.Size = new Size(100, 100);
			AddNewSourceButton.CommandName = "AddNewSource";
			AddNewSourceButton.Id = "15ff469d-c74b-4593-9261-a9a31baeefec";
			AddNewSourceButton.KeyTip = "S";
			AddNewSourceButton.Location = new Point(2, 2);
			AddNewSourceButton.Margin = new Padding(0);
			AddNewSourceButton.Name = "AddNewSourceButton";
			AddNewSourceButton.Size = new Size(171, 21);
			AddNewSourceButton.SmallImages.Images.AddRange(new[] {
																	 new ControlImage("Normal", Resources.AddNewSource_Small),
																 });
			AddNewSourceButton.TabIndex = 3;
			AddNewSourceButton.Text = "Add New &Source...";
			AddNewPlaceholderButton.CommandName = "AddNewPlaceholder";
			AddNewPlaceholderButton.Id = "a6291096-42e0-4f6a-8687-8d17e7889413";
			AddNewPlaceholderButton.KeyTip = "P";
			AddNewPlaceholderButton.Location = new Point(2, 23);
			AddNewPlaceholderButton.Margin = new Padding(0);
			AddNewPlaceholderButton.Name = "AddNewPlaceholderButton";
			AddNewPlaceholderButton.Size = new Size(171, 21);
			AddNewPlaceholderButton.SmallImages.Images.AddRange(new[] {
																		  new ControlImage("Normal",
																						   Resources.AddNewPlaceHolder_Small),
																	  });
			AddNewPlaceholderButton.TabIndex = 4;
			AddNewPlaceholderButton.Text = "Add New &Placeholder...";
			SearchLibrariesButton.CommandName = "SearchLibraries";
			SearchLibrariesButton.Id = "f4d5658c-d488-4605-b427-100a23fb149a";
			SearchLibrariesButton.KeyTip = "L";
			SearchLibrariesButton.Location = new Point(2, 44);
			SearchLibrariesButton.Margin = new Padding(0);
			SearchLibrariesButton.Name = "SearchLibrariesButton";
			SearchLibrariesButton.Size = new Size(171, 21);
			SearchLibrariesButton.SmallImages.Images.AddRange(new[] {
																		new ControlImage("Normal",
																						 Resources.SearchLibraries_Small),
																	});
			SearchLibrariesButton.TabIndex = 5;
			SearchLibrariesButton.Text = "Search &Libraries...";
			ManageSourcesButton.CommandName = "ManageSource";
			ManageSourcesButton.Id = "b8183d47-2f92-4a99-a532-9fc669e6b2f3";
			ManageSourcesButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			ManageSourcesButton.KeyTip = "M";
			ManageSourcesButton.Location = new Point(55, 2);
			ManageSourcesButton.Margin = new Padding(1, 0, 1, 0);
			ManageSourcesButton.Name = "ManageSourcesButton";
			ManageSourcesButton.Padding = new Padding(3);
			ManageSourcesButton.ScreenTip.Caption = "Manage Sources";
			ManageSourcesButton.ScreenTip.Text = "View the list of all the sources cited in the document.";
			ManageSourcesButton.Size = new Size(90, 0);
			ManageSourcesButton.SmallImages.Images.AddRange(new[] {
																	  new ControlImage("Normal",
																					   Resources.ManageSources_Small),
																  });
			ManageSourcesButton.TabIndex = 1;
			ManageSourcesButton.Text = "Manage Sources";
			StyleComboBox.CommandName = "Style";
			StyleComboBox.DrawMode = DrawMode.Normal;
			StyleComboBox.DroppedDown = false;
			StyleComboBox.FormatInfo = null;
			StyleComboBox.FormatString = "";
			StyleComboBox.FormattingEnabled = false;
			StyleComboBox.Id = "21aea330-1efd-455d-8dab-692ea1b0d6d1";
			StyleComboBox.InformativenessFixedLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithImageAndLabel";
			StyleComboBox.Items.AddRange(new object[] {
														  "Item 1",
														  "Item 2",
														  "Item 3",
														  "Item 4",
														  "Item 5",
														  "Item 6",
														  "Item 7",
														  "Item 8"
													  });
			StyleComboBox.KeyTip = "L";
			StyleComboBox.LabelText = "Style:";
			StyleComboBox.Location = new Point(147, 2);
			StyleComboBox.Margin = new Padding(1, 0, 1, 0);
			StyleComboBox.Name = "StyleComboBox";
			StyleComboBox.ScreenTip.Caption = "Bibliography Style";
			StyleComboBox.ScreenTip.Text = "Choose the style of citation to use in the document.\r\n\r\nPopular choices include A" +
				"PA Style, Chicago Style, and MLA Style.";
			StyleComboBox.Size = new Size(91, 19);
			StyleComboBox.SmallImages.Images.AddRange(new[] {
																new ControlImage("Normal", Resources.StyleComboBox_Small),
															});
			StyleComboBox.Sorted = false;
			StyleComboBox.TabIndex = 2;
			StyleComboBox.Text = "Item 1";
			StyleComboBox.TextEditorWidth = 43;
			BibliographyDropDown.CommandName = "Bibliography";
			BibliographyDropDown.Id = "c8af6a37-8566-43f7-b59d-5508d7f7d0de";
			BibliographyDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			BibliographyDropDown.KeyTip = "B";
			BibliographyDropDown.Location = new Point(240, 2);
			BibliographyDropDown.Margin = new Padding(1, 0, 1, 0);
			BibliographyDropDown.Name = "BibliographyDropDown";
			BibliographyDropDown.Padding = new Padding(3);
			BibliographyDropDown.Popup = popupMenu24;
			BibliographyDropDown.ScreenTip.Caption = "Bibliography";
			BibliographyDropDown.ScreenTip.Text = "Add bibliography, which lists all the sources cited in the document.";
			BibliographyDropDown.Size = new Size(74, 0);
			BibliographyDropDown.SmallImages.Images.AddRange(new[] {
																	   new ControlImage("Normal",
																						Resources.Biblioghraphy_Small),
																   });
			BibliographyDropDown.TabIndex = 3;
			BibliographyDropDown.Text = "Bibliography";
			popupMenu24.Items.AddRange(new[] {
												 InsertBibliographyButton,
												 SaveSelectionsToBibliographyGalleryButton
											 });
			popupMenu24.PlacementMode = PopupPlacementMode.RightDown;
			popupMenu24.Size = new Size(100, 100);
			InsertBibliographyButton.CommandName = "InsertBibliography";
			InsertBibliographyButton.Id = "6633a772-90e6-4398-8ac2-d7f8141fd2d2";
			InsertBibliographyButton.KeyTip = "B";
			InsertBibliographyButton.Location = new Point(2, 2);
			InsertBibliographyButton.Margin = new Padding(0);
			InsertBibliographyButton.Name = "InsertBibliographyButton";
			InsertBibliographyButton.Size = new Size(252, 21);
			InsertBibliographyButton.SmallImages.Images.AddRange(new[] {
																		   new ControlImage("Normal",
																							Resources.Biblioghraphy_Small),
																	   });
			InsertBibliographyButton.TabIndex = 3;
			InsertBibliographyButton.Text = "Insert &Bibliography";
			SaveSelectionsToBibliographyGalleryButton.CommandName = "SaveSelectionsToBibliographyGallery";
			SaveSelectionsToBibliographyGalleryButton.Id = "11d0d8f5-8560-45fc-a889-e65f9dce3b22";
			SaveSelectionsToBibliographyGalleryButton.KeyTip = "S";
			SaveSelectionsToBibliographyGalleryButton.Location = new Point(2, 23);
			SaveSelectionsToBibliographyGalleryButton.Margin = new Padding(0);
			SaveSelectionsToBibliographyGalleryButton.Name = "SaveSelectionsToBibliographyGalleryButton";
			SaveSelectionsToBibliographyGalleryButton.Size = new Size(252, 21);
			SaveSelectionsToBibliographyGalleryButton.TabIndex = 4;
			SaveSelectionsToBibliographyGalleryButton.Text = "&Save Selections to Bibliography Gallery...";

			CaptionsGroup.Controls.Add(this.InsertCaptionButton);
			CaptionsGroup.Controls.Add(this.InsertTableOfFiguresButton);
			CaptionsGroup.Controls.Add(this.UpdateTableOfCaptionsButton);
			CaptionsGroup.Controls.Add(this.CrossReferenceButton);
			CaptionsGroup.DialogLauncherButtonVisible = false;
			CaptionsGroup.Id = "d8c35b8a-8a9a-4122-af70-e5919ebdd1a2";
			CaptionsGroup.KeyTip = "ZP";
			CaptionsGroup.Location = new Point(366, 3);
			CaptionsGroup.Name = "CaptionsGroup";
			CaptionsGroup.Size = new Size(75, 0);
			CaptionsGroup.SmallImages.Images.AddRange(new[] {
																new ControlImage("Normal", Resources.Captions_Small),
															});
			CaptionsGroup.TabIndex = 3;
			CaptionsGroup.Text = "Captions";
			InsertCaptionButton.CommandName = "InsertCaption";
			InsertCaptionButton.Id = "9d0de09a-8a54-4964-850e-237172802706";
			InsertCaptionButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			InsertCaptionButton.KeyTip = "P";
			InsertCaptionButton.LargeImages.Images.AddRange(new[] {
																	  new ControlImage("Normal", Resources.InsertCaption_Large),
																  });
			InsertCaptionButton.Location = new Point(4, 2);
			InsertCaptionButton.Margin = new Padding(1, 0, 1, 0);
			InsertCaptionButton.Name = "InsertCaptionButton";
			InsertCaptionButton.Padding = new Padding(2, 4, 2, 2);
			InsertCaptionButton.ScreenTip.Caption = "Insert Caption";
			InsertCaptionButton.ScreenTip.Image = Resources.InsertCaption_ScreenTip;
			InsertCaptionButton.ScreenTip.Text = "Add a caption to a picture or other image.\r\n\r\nA caption is a line of text that a" +
				"ppears below an object to describe it.\r\n\r\nFor example: \"Figure 7: Common Weat" +
				"her Patterns.\"";
			InsertCaptionButton.Size = new Size(42, 0);
			InsertCaptionButton.SmallImages.Images.AddRange(new[] {
																	  new ControlImage("Normal", Resources.Captions_Small),
																  });
			InsertCaptionButton.TabIndex = 0;
			InsertCaptionButton.Text = "Insert Caption";
			InsertTableOfFiguresButton.CommandName = "InsertTableOfFigures";
			InsertTableOfFiguresButton.Id = "47fe636f-9fab-400f-ac67-ec36e70092ac";
			InsertTableOfFiguresButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			InsertTableOfFiguresButton.KeyTip = "G";
			CaptionsGroup.SetLayoutGroupName(InsertTableOfFiguresButton, "Captions");
			InsertTableOfFiguresButton.Location = new Point(48, 2);
			InsertTableOfFiguresButton.Margin = new Padding(1, 0, 1, 0);
			InsertTableOfFiguresButton.Name = "InsertTableOfFiguresButton";
			InsertTableOfFiguresButton.Padding = new Padding(3);
			InsertTableOfFiguresButton.ScreenTip.Caption = "Table of Figures Dialog";
			InsertTableOfFiguresButton.ScreenTip.Text = "Insert a Table of Figures into the document.\r\n\r\nA Table of Figures includes a lis" +
				"t of all of the figures, tables, or equations in the document.";
			InsertTableOfFiguresButton.Size = new Size(114, 0);
			InsertTableOfFiguresButton.SmallImages.Images.AddRange(new[] {
																			 new ControlImage("Normal",
																							  Resources.InsertTableOfFigures_Small),
																		 });
			InsertTableOfFiguresButton.TabIndex = 1;
			InsertTableOfFiguresButton.Text = "Insert Table of Figures";
			UpdateTableOfCaptionsButton.CommandName = "UpdateTableOfCaptions";
			UpdateTableOfCaptionsButton.Id = "d6a06b8f-6875-4e59-b6f2-1fad333bf5f7";
			UpdateTableOfCaptionsButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			UpdateTableOfCaptionsButton.KeyTip = "V";
			CaptionsGroup.SetLayoutGroupName(UpdateTableOfCaptionsButton, "Captions");
			UpdateTableOfCaptionsButton.Location = new Point(164, 2);
			UpdateTableOfCaptionsButton.Margin = new Padding(1, 0, 1, 0);
			UpdateTableOfCaptionsButton.Name = "UpdateTableOfCaptionsButton";
			UpdateTableOfCaptionsButton.Padding = new Padding(3);
			UpdateTableOfCaptionsButton.ScreenTip.Caption = "Update Table of Figures";
			UpdateTableOfCaptionsButton.ScreenTip.Text = "Update the Table of Figures to include all of the entries in the document.";
			UpdateTableOfCaptionsButton.Size = new Size(74, 0);
			UpdateTableOfCaptionsButton.SmallImages.Images.AddRange(new[] {
																			  new ControlImage("Normal", Resources.Update_Small),
																		  });
			UpdateTableOfCaptionsButton.TabIndex = 2;
			UpdateTableOfCaptionsButton.Text = "Update Table";
			CrossReferenceButton.CommandName = "CrossReference";
			CrossReferenceButton.Id = "096aa42e-078a-476e-90ed-f710c67f5432";
			CrossReferenceButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			CrossReferenceButton.KeyTip = "RF";
			CaptionsGroup.SetLayoutGroupName(CrossReferenceButton, "Captions");
			CrossReferenceButton.Location = new Point(240, 2);
			CrossReferenceButton.Margin = new Padding(1, 0, 1, 0);
			CrossReferenceButton.Name = "CrossReferenceButton";
			CrossReferenceButton.Padding = new Padding(3);
			CrossReferenceButton.ScreenTip.Caption = "Cross-reference";
			CrossReferenceButton.ScreenTip.Text = resources.GetString("CrossReferenceButton.ScreenTip.Text");
			CrossReferenceButton.Size = new Size(83, 0);
			CrossReferenceButton.SmallImages.Images.AddRange(new[] {
																	   new ControlImage("Normal",
																						Resources.Cross_reference_Small),
																   });
			CrossReferenceButton.TabIndex = 3;
			CrossReferenceButton.Text = "Cross-reference";

			IndexGroup.Controls.Add(this.MarkEntryButton);
			IndexGroup.Controls.Add(this.InsertIndexButton);
			IndexGroup.Controls.Add(this.UpdateIndexButton);
			IndexGroup.DialogLauncherButtonVisible = false;
			IndexGroup.Id = "5bd21624-81e5-44d2-824f-bd8cd22b2ef4";
			IndexGroup.KeyTip = "ZI";
			IndexGroup.Location = new Point(443, 3);
			IndexGroup.Name = "IndexGroup";
			IndexGroup.Size = new Size(75, 0);
			IndexGroup.SmallImages.Images.AddRange(new[] {
															 new ControlImage("Normal", Resources.Index_Small),
														 });
			IndexGroup.TabIndex = 4;
			IndexGroup.Text = "Index";
			MarkEntryButton.CommandName = "MarkEntry";
			IndexGroup.SetFlowBreak(MarkEntryButton, true);
			MarkEntryButton.Id = "7d826d62-1e03-4af2-ad88-8c7aadf82ffe";
			MarkEntryButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			MarkEntryButton.KeyTip = "N";
			MarkEntryButton.LargeImages.Images.AddRange(new[] {
																  new ControlImage("Normal", Resources.MarkEntry_Large),
															  });
			MarkEntryButton.Location = new Point(4, 2);
			MarkEntryButton.Margin = new Padding(1, 0, 1, 0);
			MarkEntryButton.Name = "MarkEntryButton";
			MarkEntryButton.Padding = new Padding(2, 4, 2, 2);
			MarkEntryButton.ScreenTip.Caption = "Mark Entry";
			MarkEntryButton.ScreenTip.Text = "Include the selected text in the index of the document.";
			MarkEntryButton.Size = new Size(42, 0);
			MarkEntryButton.SmallImages.Images.AddRange(new[] {
																  new ControlImage("Normal", Resources.Index_Small),
															  });
			MarkEntryButton.TabIndex = 0;
			MarkEntryButton.Text = "Mark Entry";
			InsertIndexButton.CommandName = "InsertIndex";
			InsertIndexButton.Id = "73aed458-88f0-4025-8783-75003b05f471";
			InsertIndexButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			InsertIndexButton.KeyTip = "X";
			IndexGroup.SetLayoutGroupName(InsertIndexButton, "Index");
			InsertIndexButton.Location = new Point(48, 2);
			InsertIndexButton.Margin = new Padding(1, 0, 1, 0);
			InsertIndexButton.Name = "InsertIndexButton";
			InsertIndexButton.Padding = new Padding(3);
			InsertIndexButton.ScreenTip.Caption = "Insert Index";
			InsertIndexButton.ScreenTip.Text = "Insert an index into the document.\r\n\r\nAn index is a list of keywords found in th" +
				"e document along with the page numbers the words appear on.";
			InsertIndexButton.Size = new Size(64, 0);
			InsertIndexButton.SmallImages.Images.AddRange(new[] {
																	new ControlImage("Normal", Resources.InsertIndex_Small),
																});
			InsertIndexButton.TabIndex = 1;
			InsertIndexButton.Text = "Insert Index";
			IndexGroup.SetVerticallyDistributed(InsertIndexButton, true);
			UpdateIndexButton.CommandName = "UpdateIndexOfIndex";
			UpdateIndexButton.Id = "3ca1e385-f455-4fd4-88be-809101a701ca";
			UpdateIndexButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			UpdateIndexButton.KeyTip = "D";
			IndexGroup.SetLayoutGroupName(UpdateIndexButton, "Index");
			UpdateIndexButton.Location = new Point(114, 2);
			UpdateIndexButton.Margin = new Padding(1, 0, 1, 0);
			UpdateIndexButton.Name = "UpdateIndexButton";
			UpdateIndexButton.Padding = new Padding(3);
			UpdateIndexButton.ScreenTip.Caption = "Update Index";
			UpdateIndexButton.ScreenTip.Text = "Update the index so that all the entries refer to the correct page number.";
			UpdateIndexButton.Size = new Size(73, 0);
			UpdateIndexButton.SmallImages.Images.AddRange(new[] {
																	new ControlImage("Normal", Resources.Update_Small),
																});
			UpdateIndexButton.TabIndex = 2;
			UpdateIndexButton.Text = "Update Index";
			IndexGroup.SetVerticallyDistributed(UpdateIndexButton, true);

			TableOfAuthoritiesGroup.Controls.Add(this.MarkCitationButton);
			TableOfAuthoritiesGroup.Controls.Add(this.InsertTableOfAuthoritiesButton);
			TableOfAuthoritiesGroup.Controls.Add(this.UpdateTableOfAuthoritiesButton);
			TableOfAuthoritiesGroup.DialogLauncherButtonVisible = false;
			TableOfAuthoritiesGroup.Id = "66a01836-e353-4ecd-bfa0-4db4e7e43293";
			TableOfAuthoritiesGroup.KeyTip = "ZA";
			TableOfAuthoritiesGroup.Location = new Point(520, 3);
			TableOfAuthoritiesGroup.Name = "TableOfAuthoritiesGroup";
			TableOfAuthoritiesGroup.Size = new Size(198, 0);
			TableOfAuthoritiesGroup.SmallImages.Images.AddRange(new[] {
																		  new ControlImage("Normal",
																						   Resources.TableOfAuthorities_Small),
																	  });
			TableOfAuthoritiesGroup.TabIndex = 5;
			TableOfAuthoritiesGroup.Text = "Table of Authorities";
			MarkCitationButton.CommandName = "MarkCitation";
			MarkCitationButton.Id = "e50b859e-80fe-412a-be60-af629b46d3d6";
			MarkCitationButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			MarkCitationButton.KeyTip = "I";
			MarkCitationButton.LargeImages.Images.AddRange(new[] {
																	 new ControlImage("Normal", Resources.MarkCitation_Large),
																 });
			MarkCitationButton.Location = new Point(4, 2);
			MarkCitationButton.Margin = new Padding(1, 0, 1, 0);
			MarkCitationButton.Name = "MarkCitationButton";
			MarkCitationButton.Padding = new Padding(2, 4, 2, 2);
			MarkCitationButton.ScreenTip.Caption = "Mark Citation";
			MarkCitationButton.ScreenTip.Text = "Add the selected text as an entry in the Table of Authorities.";
			MarkCitationButton.Size = new Size(42, 0);
			MarkCitationButton.SmallImages.Images.AddRange(new[] {
																	 new ControlImage("Normal",
																					  Resources.TableOfAuthorities_Small),
																 });
			MarkCitationButton.TabIndex = 0;
			MarkCitationButton.Text = "Mark Citation";
			InsertTableOfAuthoritiesButton.CommandName = "InsertTableOfAuthorities";
			InsertTableOfAuthoritiesButton.Id = "27d630e9-3f88-4cc0-b68e-437a412c8164";
			InsertTableOfAuthoritiesButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			InsertTableOfAuthoritiesButton.KeyTip = "RT";
			TableOfAuthoritiesGroup.SetLayoutGroupName(InsertTableOfAuthoritiesButton, "Table of Authorities");
			InsertTableOfAuthoritiesButton.Location = new Point(48, 2);
			InsertTableOfAuthoritiesButton.Margin = new Padding(1, 0, 1, 0);
			InsertTableOfAuthoritiesButton.Name = "InsertTableOfAuthoritiesButton";
			InsertTableOfAuthoritiesButton.Padding = new Padding(3);
			InsertTableOfAuthoritiesButton.ScreenTip.Caption = "Insert Table of Authorities";
			InsertTableOfAuthoritiesButton.ScreenTip.Text = "Insert a Table Of Authorities into the document.\r\n\r\nA Table of Authorities lists" +
				" the cases, statutes, and other authorites cited in the document.";
			InsertTableOfAuthoritiesButton.Size = new Size(129, 0);
			InsertTableOfAuthoritiesButton.SmallImages.Images.AddRange(new[] {
																				 new ControlImage("Normal",
																								  Resources.
																									  InsertTableOfAuthorities_Small),
																			 });
			InsertTableOfAuthoritiesButton.TabIndex = 1;
			InsertTableOfAuthoritiesButton.Text = "Insert Table of Authorities";
			UpdateTableOfAuthoritiesButton.CommandName = "UpdateTableOfAuthorities";
			UpdateTableOfAuthoritiesButton.Id = "42cdf6ad-1d5f-48ea-8703-9fb523b03158";
			UpdateTableOfAuthoritiesButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			UpdateTableOfAuthoritiesButton.KeyTip = "RU";
			TableOfAuthoritiesGroup.SetLayoutGroupName(UpdateTableOfAuthoritiesButton, "Table of Authorities");
			UpdateTableOfAuthoritiesButton.Location = new Point(179, 2);
			UpdateTableOfAuthoritiesButton.Margin = new Padding(1, 0, 1, 0);
			UpdateTableOfAuthoritiesButton.Name = "UpdateTableOfAuthoritiesButton";
			UpdateTableOfAuthoritiesButton.Padding = new Padding(3);
			UpdateTableOfAuthoritiesButton.ScreenTip.Caption = "Update Table of Authorities";
			UpdateTableOfAuthoritiesButton.ScreenTip.Text = "Update the Table of Authorities to include all of the citations in the document.";
			UpdateTableOfAuthoritiesButton.Size = new Size(74, 0);
			UpdateTableOfAuthoritiesButton.SmallImages.Images.AddRange(new[] {
																				 new ControlImage("Normal", Resources.Update_Small),
																			 });
			UpdateTableOfAuthoritiesButton.TabIndex = 2;
			UpdateTableOfAuthoritiesButton.Text = "Update Table";

			ReviewTabPage.Controls.Add(this.ProofingGroup);
			ReviewTabPage.Controls.Add(this.CommentsGroup);
			ReviewTabPage.Controls.Add(this.TrackingGroup);
			ReviewTabPage.Controls.Add(this.ChangesGroup);
			ReviewTabPage.Controls.Add(this.CompareGroup);
			ReviewTabPage.Controls.Add(this.ProtectGroup);
			ReviewTabPage.Dock = DockStyle.Fill;
			ReviewTabPage.Id = "053b4951-e973-4544-9e2a-8a4379a5305f";
			ReviewTabPage.KeyTip = "R";
			ReviewTabPage.Location = new Point(0, 0);
			ReviewTabPage.Name = "ReviewTabPage";
		}
		#endregion
		#endregion
	}
}
