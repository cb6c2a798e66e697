namespace Elegant.Ui.Samples.RibbonUISample {
    public partial class MainForm : System.Windows.Forms.Form {
        private void InitializeComponentPart18() {
            AcceptSplitButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AcceptChange_Small)});
            this.AcceptSplitButton.TabIndex = 0;
            this.AcceptSplitButton.Text = "Accept";
            popupMenu33.Items.AddRange(new System.Windows.Forms.Control[] {
            this.AcceptAndMoveToNextButton,
            this.AcceptChangeButton,
            this.AcceptAllChangesShownButton,
            this.AcceptAllChangesInDocumentButton});
            popupMenu33.PlacementMode = Elegant.Ui.PopupPlacementMode.Left;
            popupMenu33.Size = new System.Drawing.Size(100, 100);
            this.AcceptAndMoveToNextButton.CommandName = "AcceptAndMoveToNext";
            this.AcceptAndMoveToNextButton.Id = "114ff089-8b9c-4863-8855-7ce4db604ba5";
            this.AcceptAndMoveToNextButton.KeyTip = "M";
            this.AcceptAndMoveToNextButton.Location = new System.Drawing.Point(2, 2);
            this.AcceptAndMoveToNextButton.Margin = new System.Windows.Forms.Padding(0);
            this.AcceptAndMoveToNextButton.Name = "AcceptAndMoveToNextButton";
            this.AcceptAndMoveToNextButton.Size = new System.Drawing.Size(215, 21);
            this.AcceptAndMoveToNextButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AcceptChange_Small)});
            this.AcceptAndMoveToNextButton.TabIndex = 3;
            this.AcceptAndMoveToNextButton.Text = "Accept and &Move to Next";
            this.AcceptChangeButton.CommandName = "AcceptChange";
            this.AcceptChangeButton.Enabled = false;
            this.AcceptChangeButton.Id = "ac4c337d-676a-4694-a9fe-cc878772c7ad";
            this.AcceptChangeButton.KeyTip = "C";
            this.AcceptChangeButton.Location = new System.Drawing.Point(2, 23);
            this.AcceptChangeButton.Margin = new System.Windows.Forms.Padding(0);
            this.AcceptChangeButton.Name = "AcceptChangeButton";
            this.AcceptChangeButton.Size = new System.Drawing.Size(215, 21);
            this.AcceptChangeButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AcceptChange_Small)});
            this.AcceptChangeButton.TabIndex = 4;
            this.AcceptChangeButton.Text = "A&ccept Change";
            this.AcceptAllChangesShownButton.CommandName = "AcceptAllChangesShown";
            this.AcceptAllChangesShownButton.Enabled = false;
            this.AcceptAllChangesShownButton.Id = "eb273496-c412-403c-946b-8b86cee50eee";
            this.AcceptAllChangesShownButton.KeyTip = "A";
            this.AcceptAllChangesShownButton.Location = new System.Drawing.Point(2, 44);
            this.AcceptAllChangesShownButton.Margin = new System.Windows.Forms.Padding(0);
            this.AcceptAllChangesShownButton.Name = "AcceptAllChangesShownButton";
            this.AcceptAllChangesShownButton.Size = new System.Drawing.Size(215, 21);
            this.AcceptAllChangesShownButton.TabIndex = 5;
            this.AcceptAllChangesShownButton.Text = "&Accept All Changes Shown";
            this.AcceptAllChangesInDocumentButton.CommandName = "AcceptAllChangesInDocument";
            this.AcceptAllChangesInDocumentButton.Id = "b982423b-ddf3-4197-a765-3b1203ba30bf";
            this.AcceptAllChangesInDocumentButton.KeyTip = "D";
            this.AcceptAllChangesInDocumentButton.Location = new System.Drawing.Point(2, 65);
            this.AcceptAllChangesInDocumentButton.Margin = new System.Windows.Forms.Padding(0);
            this.AcceptAllChangesInDocumentButton.Name = "AcceptAllChangesInDocumentButton";
            this.AcceptAllChangesInDocumentButton.Size = new System.Drawing.Size(215, 21);
            this.AcceptAllChangesInDocumentButton.TabIndex = 6;
            this.AcceptAllChangesInDocumentButton.Text = "Accept All Changes in &Document";
            this.RejectSplitButton.ButtonScreenTip.Caption = "Reject and Move to Next";
            this.RejectSplitButton.ButtonScreenTip.Text = "Reject the current change and move to the next proposed change.\r\n\r\nClick the arrow" +
                " to reject many changes at once.";
            this.RejectSplitButton.CommandName = "Reject";
            this.RejectSplitButton.DropDownKeyTip = "J";
            this.RejectSplitButton.DropDownScreenTip.Caption = "Reject and Move to Next";
            this.RejectSplitButton.DropDownScreenTip.Text = "Click the arrow to access other options such as rejecting all changes in the docu" +
                "ment.";
            this.RejectSplitButton.Id = "da503bbb-8cc0-48e3-bd8c-699802474b38";
            this.RejectSplitButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Reject_Large)});
            this.RejectSplitButton.Location = new System.Drawing.Point(48, 2);
            this.RejectSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.RejectSplitButton.Name = "RejectSplitButton";
            this.RejectSplitButton.Popup = this.popupMenu32;
            this.RejectSplitButton.Size = new System.Drawing.Size(51, 0);
            this.RejectSplitButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Reject_Small)});
            this.RejectSplitButton.TabIndex = 1;
            this.RejectSplitButton.Text = "Reject";
            popupMenu32.Items.AddRange(new System.Windows.Forms.Control[] {
            this.RejectAndMoveToNextButton,
            this.RejectChangeButton,
            this.RejectAllChangesShownButton,
            this.RejectAllChangesInDocumentButton});
            popupMenu32.PlacementMode = Elegant.Ui.PopupPlacementMode.Left;
            popupMenu32.Size = new System.Drawing.Size(100, 100);
            this.RejectAndMoveToNextButton.CommandName = "RejectAndMoveToNext";
            this.RejectAndMoveToNextButton.Id = "ab9d7652-31f6-4b47-b8b4-45130a8b392a";
            this.RejectAndMoveToNextButton.KeyTip = "M";
            this.RejectAndMoveToNextButton.Location = new System.Drawing.Point(2, 2);
            this.RejectAndMoveToNextButton.Margin = new System.Windows.Forms.Padding(0);
            this.RejectAndMoveToNextButton.Name = "RejectAndMoveToNextButton";
            this.RejectAndMoveToNextButton.Size = new System.Drawing.Size(212, 21);
            this.RejectAndMoveToNextButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Reject_Small)});
            this.RejectAndMoveToNextButton.TabIndex = 3;
            this.RejectAndMoveToNextButton.Text = "Reject and &Move to Next";
            this.RejectChangeButton.CommandName = "RejectChange";
            this.RejectChangeButton.Enabled = false;
            this.RejectChangeButton.Id = "bd81a0a5-3853-4757-8941-ddd93eb5de25";
            this.RejectChangeButton.KeyTip = "R";
            this.RejectChangeButton.Location = new System.Drawing.Point(2, 23);
            this.RejectChangeButton.Margin = new System.Windows.Forms.Padding(0);
            this.RejectChangeButton.Name = "RejectChangeButton";
            this.RejectChangeButton.Size = new System.Drawing.Size(212, 21);
            this.RejectChangeButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Reject_Small)});
            this.RejectChangeButton.TabIndex = 4;
            this.RejectChangeButton.Text = "&Reject Change";
            this.RejectAllChangesShownButton.CommandName = "RejectAllChangesShown";
            this.RejectAllChangesShownButton.Enabled = false;
            this.RejectAllChangesShownButton.Id = "38744504-318c-4d6c-a2b3-e10f717ea2c8";
            this.RejectAllChangesShownButton.KeyTip = "A";
            this.RejectAllChangesShownButton.Location = new System.Drawing.Point(2, 44);
            this.RejectAllChangesShownButton.Margin = new System.Windows.Forms.Padding(0);
            this.RejectAllChangesShownButton.Name = "RejectAllChangesShownButton";
            this.RejectAllChangesShownButton.Size = new System.Drawing.Size(212, 21);
            this.RejectAllChangesShownButton.TabIndex = 5;
            this.RejectAllChangesShownButton.Text = "Reject &All Changes Shown";
            this.RejectAllChangesInDocumentButton.CommandName = "RejectAllChangesInDocument";
            this.RejectAllChangesInDocumentButton.Id = "9e2bd218-ef55-4ef5-b4d7-fe7bc9931326";
            this.RejectAllChangesInDocumentButton.KeyTip = "D";
            this.RejectAllChangesInDocumentButton.Location = new System.Drawing.Point(2, 65);
            this.RejectAllChangesInDocumentButton.Margin = new System.Windows.Forms.Padding(0);
            this.RejectAllChangesInDocumentButton.Name = "RejectAllChangesInDocumentButton";
            this.RejectAllChangesInDocumentButton.Size = new System.Drawing.Size(212, 21);
            this.RejectAllChangesInDocumentButton.TabIndex = 6;
            this.RejectAllChangesInDocumentButton.Text = "Reject All Changes in &Document";
            this.PreviousOfChangesButton.CommandName = "PreviousOfChanges";
            this.PreviousOfChangesButton.Id = "7c8ea772-dc46-4059-bb21-c6a2866d04ab";
            this.PreviousOfChangesButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.PreviousOfChangesButton.KeyTip = "F";
            this.ChangesGroup.SetLayoutGroupName(this.PreviousOfChangesButton, "Changes");
            this.PreviousOfChangesButton.Location = new System.Drawing.Point(101, 2);
            this.PreviousOfChangesButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.PreviousOfChangesButton.Name = "PreviousOfChangesButton";
            this.PreviousOfChangesButton.Padding = new System.Windows.Forms.Padding(3);
            this.PreviousOfChangesButton.ScreenTip.Caption = "Previous Change";
            this.PreviousOfChangesButton.ScreenTip.Text = "Navigate to the previous revision in the document so that you can accept or reject" +
                " it.";
            this.PreviousOfChangesButton.Size = new System.Drawing.Size(50, 0);
            this.PreviousOfChangesButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PreviousChanges_Small)});
            this.PreviousOfChangesButton.TabIndex = 3;
            this.PreviousOfChangesButton.Text = "Previous";
            this.ChangesGroup.SetVerticallyDistributed(this.PreviousOfChangesButton, true);
            this.NextOfChangesButton.CommandName = "NextOfChanges";
            this.NextOfChangesButton.Id = "f9987386-049e-4bb0-bb19-a1635d2b357f";
            this.NextOfChangesButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText");
            this.NextOfChangesButton.KeyTip = "H";
            this.ChangesGroup.SetLayoutGroupName(this.NextOfChangesButton, "Changes");
            this.NextOfChangesButton.Location = new System.Drawing.Point(153, 2);
            this.NextOfChangesButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.NextOfChangesButton.Name = "NextOfChangesButton";
            this.NextOfChangesButton.Padding = new System.Windows.Forms.Padding(3);
            this.NextOfChangesButton.ScreenTip.Caption = "Next Change";
            this.NextOfChangesButton.ScreenTip.Text = "Navigate to the next revision in the document so that you can accept or reject it." +
                "";
            this.NextOfChangesButton.Size = new System.Drawing.Size(31, 0);
            this.NextOfChangesButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NextChanges_Small)});
            this.NextOfChangesButton.TabIndex = 2;
            this.NextOfChangesButton.Text = "Next";
            this.ChangesGroup.SetVerticallyDistributed(this.NextOfChangesButton, true);
            this.CompareGroup.Controls.Add(this.CompareDropDown);
            this.CompareGroup.Controls.Add(this.ShowSourceDocumentsDropDown);
            this.CompareGroup.DialogLauncherButtonVisible = false;
            this.CompareGroup.Id = "a3905cdc-f7f8-4103-b694-61785ae0cde6";
            this.CompareGroup.KeyTip = "ZD";
            this.CompareGroup.Location = new System.Drawing.Point(512, 3);
            this.CompareGroup.Name = "CompareGroup";
            this.CompareGroup.Size = new System.Drawing.Size(129, 0);
            this.CompareGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Compare_Small)});
            this.CompareGroup.TabIndex = 4;
            this.CompareGroup.Text = "Compare";
            this.CompareDropDown.CommandName = "Compare";
            this.CompareDropDown.Id = "0ea48b01-d79d-45a3-8744-212120b6f58e";
            this.CompareDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
            this.CompareDropDown.KeyTip = "M";
            this.CompareDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Compare_Large)});
            this.CompareDropDown.Location = new System.Drawing.Point(4, 2);
            this.CompareDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.CompareDropDown.Name = "CompareDropDown";
            this.CompareDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.CompareDropDown.Popup = this.popupMenu31;
            this.CompareDropDown.ScreenTip.Caption = "Compare";
            this.CompareDropDown.ScreenTip.Text = "Compare or combine multiple versions of a document.";
            this.CompareDropDown.Size = new System.Drawing.Size(48, 0);
            this.CompareDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Compare_Small)});
            this.CompareDropDown.TabIndex = 0;
            this.CompareDropDown.Text = "Compare";
            popupMenu31.Items.AddRange(new System.Windows.Forms.Control[] {
            this.CompareOfCompareButton,
            this.CombineOfCompareButton});
            popupMenu31.PlacementMode = Elegant.Ui.PopupPlacementMode.Left;
            popupMenu31.Size = new System.Drawing.Size(100, 100);
            this.CompareOfCompareButton.CommandName = "CompareOfCompare";
            this.CompareOfCompareButton.DescriptionText = "Compare two versions of a document (legal blackline).";
            this.CompareOfCompareButton.Id = "fac8ef4a-3fa6-4638-ad05-3deade07e8fe";
            this.CompareOfCompareButton.KeyTip = "C";
            this.CompareOfCompareButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Compare__Large)});
            this.CompareOfCompareButton.Location = new System.Drawing.Point(2, 2);
            this.CompareOfCompareButton.Margin = new System.Windows.Forms.Padding(0);
            this.CompareOfCompareButton.Name = "CompareOfCompareButton";
            this.CompareOfCompareButton.Size = new System.Drawing.Size(217, 49);
            this.CompareOfCompareButton.TabIndex = 3;
            this.CompareOfCompareButton.Text = "&Compare...";
            this.CombineOfCompareButton.CommandName = "CombineOfCompare";
            this.CombineOfCompareButton.DescriptionText = "Combine revisions from multiple authors into a single document.";
            this.CombineOfCompareButton.Id = "f09dfa42-f8f4-47d0-a404-cf6d0c3cd996";
            this.CombineOfCompareButton.KeyTip = "M";
            this.CombineOfCompareButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Combine__Large)});
            this.CombineOfCompareButton.Location = new System.Drawing.Point(2, 51);
            this.CombineOfCompareButton.Margin = new System.Windows.Forms.Padding(0);
            this.CombineOfCompareButton.Name = "CombineOfCompareButton";
            this.CombineOfCompareButton.Size = new System.Drawing.Size(217, 49);
            this.CombineOfCompareButton.TabIndex = 4;
            this.CombineOfCompareButton.Text = "Co&mbine...";
            this.ShowSourceDocumentsDropDown.CommandName = "ShowSourceDocuments";
            this.ShowSourceDocumentsDropDown.Id = "f65bfc8c-2187-4228-9e26-a206d10c42d3";
            this.ShowSourceDocumentsDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
            this.ShowSourceDocumentsDropDown.KeyTip = "O";
            this.ShowSourceDocumentsDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ShowSourceDocuments_Large)});
            this.ShowSourceDocumentsDropDown.Location = new System.Drawing.Point(54, 2);
            this.ShowSourceDocumentsDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ShowSourceDocumentsDropDown.Name = "ShowSourceDocumentsDropDown";
            this.ShowSourceDocumentsDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.ShowSourceDocumentsDropDown.Popup = this.popupMenu30;
            this.ShowSourceDocumentsDropDown.ScreenTip.Caption = "Show Source Documents";
            this.ShowSourceDocumentsDropDown.ScreenTip.Text = "Choose which source documents to show.\r\n\r\nYou can show the original document, the" +
                " revised document, or both.";
            this.ShowSourceDocumentsDropDown.Size = new System.Drawing.Size(70, 0);
            this.ShowSourceDocumentsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ShowSourceDocument_Small)});
            this.ShowSourceDocumentsDropDown.TabIndex = 1;
            this.ShowSourceDocumentsDropDown.Text = "Show Source Documents";
            popupMenu30.Items.AddRange(new System.Windows.Forms.Control[] {
            this.HideSourceDocumentsToggleButton,
            this.ShowOriginalToggleButton,
            this.ShowRevisedToggleButton,
            this.ShowBothToggleButton});
            popupMenu30.PlacementMode = Elegant.Ui.PopupPlacementMode.Left;
            popupMenu30.Size = new System.Drawing.Size(100, 100);
            this.HideSourceDocumentsToggleButton.CommandName = "HideSourceDocuments";
            this.HideSourceDocumentsToggleButton.Id = "beee518e-15e1-491c-951d-3b656727b70c";
            this.HideSourceDocumentsToggleButton.KeyTip = "H";
            this.HideSourceDocumentsToggleButton.Location = new System.Drawing.Point(2, 2);
            this.HideSourceDocumentsToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.HideSourceDocumentsToggleButton.Name = "HideSourceDocumentsToggleButton";
            this.HideSourceDocumentsToggleButton.Size = new System.Drawing.Size(172, 21);
            this.HideSourceDocumentsToggleButton.TabIndex = 3;
            this.HideSourceDocumentsToggleButton.Text = "&Hide Source Documents";
            this.ShowOriginalToggleButton.CommandName = "ShowOriginal";
            this.ShowOriginalToggleButton.Id = "aa1e3faa-5b26-44cb-ae72-f23e19c4e7d9";
            this.ShowOriginalToggleButton.KeyTip = "O";
            this.ShowOriginalToggleButton.Location = new System.Drawing.Point(2, 23);
            this.ShowOriginalToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.ShowOriginalToggleButton.Name = "ShowOriginalToggleButton";
            this.ShowOriginalToggleButton.Size = new System.Drawing.Size(172, 21);
            this.ShowOriginalToggleButton.TabIndex = 4;
            this.ShowOriginalToggleButton.Text = "Show &Original";
            this.ShowRevisedToggleButton.CommandName = "ShowRevised";
            this.ShowRevisedToggleButton.Id = "320136e8-e172-4e06-ae99-d073c9a9354f";
            this.ShowRevisedToggleButton.KeyTip = "R";
            this.ShowRevisedToggleButton.Location = new System.Drawing.Point(2, 44);
            this.ShowRevisedToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.ShowRevisedToggleButton.Name = "ShowRevisedToggleButton";
            this.ShowRevisedToggleButton.Size = new System.Drawing.Size(172, 21);
            this.ShowRevisedToggleButton.TabIndex = 5;
            this.ShowRevisedToggleButton.Text = "Show &Revised";
            this.ShowBothToggleButton.CommandName = "ShowBoth";
            this.ShowBothToggleButton.Id = "376467b3-c8e7-4561-a805-ffa4596c70b1";
            this.ShowBothToggleButton.KeyTip = "B";
            this.ShowBothToggleButton.Location = new System.Drawing.Point(2, 65);
            this.ShowBothToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.ShowBothToggleButton.Name = "ShowBothToggleButton";
            this.ShowBothToggleButton.Size = new System.Drawing.Size(172, 21);
            this.ShowBothToggleButton.TabIndex = 6;
            this.ShowBothToggleButton.Text = "Show &Both";
            this.ProtectGroup.Controls.Add(this.ProtectDocumentDropDown);
            this.ProtectGroup.DialogLauncherButtonVisible = false;
            this.ProtectGroup.Id = "e30e5d34-4594-489c-af21-e51659b92ba3";
            this.ProtectGroup.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
            this.ProtectGroup.Location = new System.Drawing.Point(643, 3);
            this.ProtectGroup.Name = "ProtectGroup";
            this.ProtectGroup.Size = new System.Drawing.Size(72, 0);
            this.ProtectGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ProtectedDocument_Small)});
            this.ProtectGroup.TabIndex = 5;
            this.ProtectGroup.Text = "Protect";
            this.ProtectDocumentDropDown.CommandName = "ProtectDocument";
            this.ProtectDocumentDropDown.Id = "156754ae-acdc-42a9-8481-f87c0e8910fb";
            this.ProtectDocumentDropDown.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
            this.ProtectDocumentDropDown.KeyTip = "PR";
            this.ProtectDocumentDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ProtectDocument_Large)});
            this.ProtectDocumentDropDown.Location = new System.Drawing.Point(4, 2);
            this.ProtectDocumentDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ProtectDocumentDropDown.Name = "ProtectDocumentDropDown";
            this.ProtectDocumentDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
            this.ProtectDocumentDropDown.Popup = this.popupMenu29;
            this.ProtectDocumentDropDown.ScreenTip.Caption = "Protect Document";
            this.ProtectDocumentDropDown.ScreenTip.Text = "Restrict how people can access the document.";
            this.ProtectDocumentDropDown.Size = new System.Drawing.Size(63, 0);
            this.ProtectDocumentDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ProtectedDocument_Small)});
            this.ProtectDocumentDropDown.TabIndex = 0;
            this.ProtectDocumentDropDown.Text = "Protect Document";
            popupMenu29.Items.AddRange(new System.Windows.Forms.Control[] {
            this.RestrictReviewingOptionsSeparator,
            this.RestrictFormattingAndEditingToggleButton,
            this.RestrictPermissionSeparator,
            this.UnrestrictedAccessToggleButton,
            this.RestrictedAccessButton,
            this.separator7,
            this.ManageCredentialsButton});
            popupMenu29.PlacementMode = Elegant.Ui.PopupPlacementMode.Left;
            popupMenu29.Size = new System.Drawing.Size(100, 100);
            this.RestrictReviewingOptionsSeparator.Id = "8388e29a-8725-4be0-bf07-b74f360d4982";
            this.RestrictReviewingOptionsSeparator.Location = new System.Drawing.Point(2, 2);
            this.RestrictReviewingOptionsSeparator.Margin = new System.Windows.Forms.Padding(0);
            this.RestrictReviewingOptionsSeparator.Name = "RestrictReviewingOptionsSeparator";
            this.RestrictReviewingOptionsSeparator.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.RestrictReviewingOptionsSeparator.Size = new System.Drawing.Size(203, 25);
            this.RestrictReviewingOptionsSeparator.TabIndex = 3;
            this.RestrictReviewingOptionsSeparator.Text = "Restrict Reviewing Options";
            this.RestrictFormattingAndEditingToggleButton.CommandName = "RestrictFormattingAndEditing";
            this.RestrictFormattingAndEditingToggleButton.Id = "76cdaab9-8458-480f-b087-98f09a0be40f";
            this.RestrictFormattingAndEditingToggleButton.KeyTip = "F";
            this.RestrictFormattingAndEditingToggleButton.Location = new System.Drawing.Point(2, 27);
            this.RestrictFormattingAndEditingToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.RestrictFormattingAndEditingToggleButton.Name = "RestrictFormattingAndEditingToggleButton";
            this.RestrictFormattingAndEditingToggleButton.Size = new System.Drawing.Size(203, 21);
            this.RestrictFormattingAndEditingToggleButton.TabIndex = 4;
            this.RestrictFormattingAndEditingToggleButton.Text = "Restrict &Formatting and Editing";
            this.RestrictPermissionSeparator.Id = "1aeda495-43cb-4edb-a3b3-f0c425533603";
            this.RestrictPermissionSeparator.Location = new System.Drawing.Point(2, 48);
            this.RestrictPermissionSeparator.Margin = new System.Windows.Forms.Padding(0);
            this.RestrictPermissionSeparator.Name = "RestrictPermissionSeparator";
            this.RestrictPermissionSeparator.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.RestrictPermissionSeparator.Size = new System.Drawing.Size(203, 25);
            this.RestrictPermissionSeparator.TabIndex = 5;
            this.RestrictPermissionSeparator.Text = "Restrict Permission";
            this.UnrestrictedAccessToggleButton.CommandName = "UnrestrictedAccess";
            this.UnrestrictedAccessToggleButton.Id = "bd77aa4e-8b70-4339-aa77-f9edbb12b0ed";
            this.UnrestrictedAccessToggleButton.KeyTip = "U";
            this.UnrestrictedAccessToggleButton.Location = new System.Drawing.Point(2, 73);
            this.UnrestrictedAccessToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.UnrestrictedAccessToggleButton.Name = "UnrestrictedAccessToggleButton";
            this.UnrestrictedAccessToggleButton.Size = new System.Drawing.Size(203, 21);
            this.UnrestrictedAccessToggleButton.TabIndex = 6;
            this.UnrestrictedAccessToggleButton.Text = "&Unrestricted Access";
            this.RestrictedAccessButton.CommandName = "RestrictedAccess";
            this.RestrictedAccessButton.Id = "42440288-20cd-418a-a7d9-0e3592c4ec69";
            this.RestrictedAccessButton.KeyTip = "R";
            this.RestrictedAccessButton.Location = new System.Drawing.Point(2, 94);
            this.RestrictedAccessButton.Margin = new System.Windows.Forms.Padding(0);
            this.RestrictedAccessButton.Name = "RestrictedAccessButton";
            this.RestrictedAccessButton.Size = new System.Drawing.Size(203, 21);
            this.RestrictedAccessButton.TabIndex = 7;
            this.RestrictedAccessButton.Text = "&Restricted Access";
            this.separator7.Id = "4c2dddb5-775d-4eb7-8719-40920e44e456";
            this.separator7.Location = new System.Drawing.Point(2, 115);
            this.separator7.Margin = new System.Windows.Forms.Padding(0);
            this.separator7.Name = "separator7";
            this.separator7.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.separator7.Size = new System.Drawing.Size(203, 5);
            this.separator7.TabIndex = 8;
            this.separator7.Text = "separator7";
            this.ManageCredentialsButton.CommandName = "ManageCredentials";
            this.ManageCredentialsButton.Id = "095ae9b1-6d93-490f-b556-51d9806dc873";
            this.ManageCredentialsButton.KeyTip = "M";
            this.ManageCredentialsButton.Location = new System.Drawing.Point(2, 120);
            this.ManageCredentialsButton.Margin = new System.Windows.Forms.Padding(0);
            this.ManageCredentialsButton.Name = "ManageCredentialsButton";
            this.ManageCredentialsButton.Size = new System.Drawing.Size(203, 21);
            this.ManageCredentialsButton.TabIndex = 9;
            this.ManageCredentialsButton.Text = "&Manage Credentials";
            this.ViewTabPage.CommandName = "PrintLayout";
            this.ViewTabPage.Controls.Add(this.DocumentViewsGroup);
            this.ViewTabPage.Controls.Add(this.ShowHideGroup);
            this.ViewTabPage.Controls.Add(this.WindowGroup);
            this.ViewTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ViewTabPage.Id = "06b745c2-51df-451a-8b05-b85d214fea33";
            this.ViewTabPage.KeyTip = "W";
            this.ViewTabPage.Location = new System.Drawing.Point(0, 0);
            this.ViewTabPage.Name = "ViewTabPage";
            this.ViewTabPage.Size = new System.Drawing.Size(897, 95);
            this.ViewTabPage.TabIndex = 0;
            this.ViewTabPage.Text = "View";
            this.DocumentViewsGroup.Controls.Add(this.PrintLayoutToggleButton);
            this.DocumentViewsGroup.Controls.Add(this.FullScreenReadingToggleButton);
            this.DocumentViewsGroup.Controls.Add(this.WebLayoutToggleButton);
            this.DocumentViewsGroup.Controls.Add(this.OutlineToggleButton);
            this.DocumentViewsGroup.Controls.Add(this.DraftToggleButton);
            this.DocumentViewsGroup.DialogLauncherButtonEnabled = false;
            this.DocumentViewsGroup.DialogLauncherButtonKeyTip = "FD";
            this.DocumentViewsGroup.Id = "db0ad98d-0843-4ebf-b7ed-e66dbaa50d10";
            this.DocumentViewsGroup.KeyTip = "ZD";
            this.DocumentViewsGroup.Location = new System.Drawing.Point(4, 3);
            this.DocumentViewsGroup.Name = "DocumentViewsGroup";
            this.DocumentViewsGroup.Size = new System.Drawing.Size(242, 0);
            this.DocumentViewsGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DocumentViewsGroupIcon)});
            this.DocumentViewsGroup.TabIndex = 0;
            this.DocumentViewsGroup.Text = "Document Views";
            this.FullScreenReadingToggleButton.CommandName = "FullScreenReading";
            this.FullScreenReadingToggleButton.Id = "8c9a7729-8a8a-4b26-8db3-a6e7a3ed3602";
            this.FullScreenReadingToggleButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
            this.FullScreenReadingToggleButton.KeyTip = "F";
            this.FullScreenReadingToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_FULL_SCREEN_LARGE)});
            this.FullScreenReadingToggleButton.Location = new System.Drawing.Point(48, 2);
            this.FullScreenReadingToggleButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.FullScreenReadingToggleButton.Name = "FullScreenReadingToggleButton";
            this.FullScreenReadingToggleButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
            this.FullScreenReadingToggleButton.RadioGroupName = "1";
            this.FullScreenReadingToggleButton.ScreenTip.Caption = "Full Screen Reading";
            this.FullScreenReadingToggleButton.ScreenTip.Text = "View the document in full screen Reading View in order to maximize the space avai" +
                "lable for reading or commenting on the document.";
            this.FullScreenReadingToggleButton.Size = new System.Drawing.Size(57, 0);
            this.FullScreenReadingToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FullScreenReadingSmall)});
            this.FullScreenReadingToggleButton.TabIndex = 1;
            this.FullScreenReadingToggleButton.Text = "Full Screen Reading";
            this.WebLayoutToggleButton.CommandName = "WebLayout";
            this.WebLayoutToggleButton.Id = "97d9a819-4a2c-4382-a3c8-b5ed4932acce";
            this.WebLayoutToggleButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.WebLayoutToggleButton.KeyTip = "L";
            this.WebLayoutToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_WEB_LAYOUT_LARGE)});
            this.DocumentViewsGroup.SetLayoutGroupName(this.WebLayoutToggleButton, "1");
            this.WebLayoutToggleButton.Location = new System.Drawing.Point(107, 2);
            this.WebLayoutToggleButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.WebLayoutToggleButton.Name = "WebLayoutToggleButton";
            this.WebLayoutToggleButton.Padding = new System.Windows.Forms.Padding(3);
            this.WebLayoutToggleButton.RadioGroupName = "1";
            this.WebLayoutToggleButton.ScreenTip.Caption = "Web Layout";
            this.WebLayoutToggleButton.ScreenTip.Text = "View the document as it would look as a Web page.";
            this.WebLayoutToggleButton.Size = new System.Drawing.Size(67, 0);
            this.WebLayoutToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_WEB_LAYOUT_SMALL)});
            this.WebLayoutToggleButton.TabIndex = 2;
            this.WebLayoutToggleButton.Text = "Web Layout";
            this.OutlineToggleButton.CommandName = "Outline";
            this.OutlineToggleButton.Id = "c3cd2360-893b-4142-bb5c-48517f9993a7";
            this.OutlineToggleButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.OutlineToggleButton.KeyTip = "U";
            this.OutlineToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_OUTLINE_LARGE)});
            this.DocumentViewsGroup.SetLayoutGroupName(this.OutlineToggleButton, "1");
            this.OutlineToggleButton.Location = new System.Drawing.Point(176, 2);
            this.OutlineToggleButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.OutlineToggleButton.Name = "OutlineToggleButton";
            this.OutlineToggleButton.Padding = new System.Windows.Forms.Padding(3);
            this.OutlineToggleButton.RadioGroupName = "1";
            this.OutlineToggleButton.ScreenTip.Caption = "Outline View";
            this.OutlineToggleButton.ScreenTip.Text = "View the document as an outline and show the outlining tools.";
            this.OutlineToggleButton.Size = new System.Drawing.Size(42, 0);
            this.OutlineToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_OUTLINE_SMALL)});
            this.OutlineToggleButton.TabIndex = 3;
            this.OutlineToggleButton.Text = "Outline";
            this.DraftToggleButton.CommandName = "Draft";
            this.DraftToggleButton.Id = "23fd19a1-a58f-4078-bcdb-e7527557b417";
            this.DraftToggleButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.DraftToggleButton.KeyTip = "E";
            this.DraftToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_DRAFT_LARGE)});
            this.DocumentViewsGroup.SetLayoutGroupName(this.DraftToggleButton, "1");
            this.DraftToggleButton.Location = new System.Drawing.Point(220, 2);
            this.DraftToggleButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.DraftToggleButton.Name = "DraftToggleButton";
            this.DraftToggleButton.Padding = new System.Windows.Forms.Padding(3);
            this.DraftToggleButton.RadioGroupName = "1";
            this.DraftToggleButton.ScreenTip.Caption = "Draft View";
            this.DraftToggleButton.ScreenTip.Text = "View the document as a draft to quickly edit the text.\r\n\r\nCertain elements of the" +
                " document such as headers and footers will not be visible in this view.";
            this.DraftToggleButton.Size = new System.Drawing.Size(32, 0);
            this.DraftToggleButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_DV_DRAFT_SMALL)});
            this.DraftToggleButton.TabIndex = 4;
            this.DraftToggleButton.Text = "Draft";
            this.WindowGroup.Controls.Add(this.NewWindowButton);
            this.WindowGroup.Controls.Add(this.ArrangeAllButton);
            this.WindowGroup.Controls.Add(this.SplitButton);
            this.WindowGroup.Controls.Add(this.separator1);
            this.WindowGroup.Controls.Add(this.ViewSideBySideButton);
            this.WindowGroup.Controls.Add(this.SinchronousScrollingButton);
            this.WindowGroup.Controls.Add(this.ResetWindowPositionButton);
            this.WindowGroup.Controls.Add(this.separator2);
            this.WindowGroup.Controls.Add(this.SwitchWindowsDropDown);
            this.WindowGroup.DialogLauncherButtonEnabled = false;
            this.WindowGroup.Id = "6ba698a2-60ba-4db6-b5e0-83fd2d5a810c";
            this.WindowGroup.KeyTip = "ZW";
            this.WindowGroup.Location = new System.Drawing.Point(436, 3);
            this.WindowGroup.Name = "WindowGroup";
            this.WindowGroup.Size = new System.Drawing.Size(279, 0);
            this.WindowGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_NEW_SMALL)});
            this.WindowGroup.TabIndex = 2;
            this.WindowGroup.Text = "Window";
            this.NewWindowButton.CommandName = "NewWindow";
            this.NewWindowButton.Id = "6c54e8ac-b35f-4092-9213-f8d9341dea12";
            this.NewWindowButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.NewWindowButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.NewWindowButton.KeyTip = "N";
            this.NewWindowButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_NEW_LARGE)});
            this.NewWindowButton.Location = new System.Drawing.Point(11, 2);
            this.NewWindowButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.NewWindowButton.Name = "NewWindowButton";
            this.NewWindowButton.Padding = new System.Windows.Forms.Padding(3);
            this.NewWindowButton.ScreenTip.Caption = "New Window";
            this.NewWindowButton.ScreenTip.Text = "Open a new window containing a view of the current document.";
            this.NewWindowButton.Size = new System.Drawing.Size(73, 0);
            this.NewWindowButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_NEW_SMALL)});
            this.NewWindowButton.TabIndex = 0;
            this.NewWindowButton.Text = "New Window";
            this.separator1.Id = "8bf3d1b4-9867-4226-bdfe-542fcebe179a";
            this.separator1.Location = new System.Drawing.Point(150, 7);
            this.separator1.Margin = new System.Windows.Forms.Padding(3, 5, 3, 7);
            this.separator1.Name = "separator1";
            this.separator1.Size = new System.Drawing.Size(2, -34);
            this.separator1.TabIndex = 7;
            this.separator1.Text = "separator1";
            this.ViewSideBySideButton.CommandName = "ViewSideBySide";
            this.ViewSideBySideButton.Enabled = false;
            this.ViewSideBySideButton.Id = "0e81d1e9-52af-4f0e-8c2b-3cd4b25d207d";
            this.ViewSideBySideButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.ViewSideBySideButton.KeyTip = "B";
            this.WindowGroup.SetLayoutGroupName(this.ViewSideBySideButton, "1");
            this.ViewSideBySideButton.Location = new System.Drawing.Point(148, -20);
            this.ViewSideBySideButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ViewSideBySideButton.Name = "ViewSideBySideButton";
            this.ViewSideBySideButton.Padding = new System.Windows.Forms.Padding(3);
            this.ViewSideBySideButton.ScreenTip.Caption = "View Side by Side";
            this.ViewSideBySideButton.ScreenTip.Text = "View two documents side-by-side so that you can compare their contents.";
            this.ViewSideBySideButton.Size = new System.Drawing.Size(94, 0);
            this.ViewSideBySideButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_CLOSE_SIDE_BY_SIDE_SMALL)});
            this.ViewSideBySideButton.TabIndex = 3;
            this.ViewSideBySideButton.Text = "View Side by Side";
            this.SinchronousScrollingButton.CommandName = "SinchronousScrolling";
            this.SinchronousScrollingButton.Enabled = false;
            this.SinchronousScrollingButton.Id = "1ea003a9-2370-451f-afae-4acb41e5bd74";
            this.SinchronousScrollingButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.SinchronousScrollingButton.KeyTip = "VS";
            this.WindowGroup.SetLayoutGroupName(this.SinchronousScrollingButton, "1");
            this.SinchronousScrollingButton.Location = new System.Drawing.Point(148, -20);
            this.SinchronousScrollingButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.SinchronousScrollingButton.Name = "SinchronousScrollingButton";
            this.SinchronousScrollingButton.Padding = new System.Windows.Forms.Padding(3);
            this.SinchronousScrollingButton.ScreenTip.Caption = "Synchronous Scrolling";
            this.SinchronousScrollingButton.ScreenTip.Text = "Synchronize the scrolling of two documents so that they scroll together.\r\n\r\nTo en" +
                "able this feature, turn on View Side by Side.";
            this.SinchronousScrollingButton.Size = new System.Drawing.Size(111, 0);
            this.SinchronousScrollingButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_SYNC_SCROLLING_SMALL)});
            this.SinchronousScrollingButton.TabIndex = 4;
            this.SinchronousScrollingButton.Text = "Sinchronous Scrolling";
            this.ResetWindowPositionButton.CommandName = "ResetWindowPosition";
            this.ResetWindowPositionButton.Enabled = false;
            this.ResetWindowPositionButton.Id = "4d86a47d-467e-496f-8547-ccfb23093c22";
            this.ResetWindowPositionButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.ResetWindowPositionButton.KeyTip = "T";
            this.WindowGroup.SetLayoutGroupName(this.ResetWindowPositionButton, "1");
            this.ResetWindowPositionButton.Location = new System.Drawing.Point(148, -20);
            this.ResetWindowPositionButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
            this.ResetWindowPositionButton.Name = "ResetWindowPositionButton";
            this.ResetWindowPositionButton.Padding = new System.Windows.Forms.Padding(3);
            this.ResetWindowPositionButton.ScreenTip.Caption = "Reset Window Position";
            this.ResetWindowPositionButton.ScreenTip.Text = "Reset the window position of the document being compared side-by-side so that the" +
                "y share the screen equally.\r\n\r\nTo enable this feature, turn on View Side by Si" +
                "de.";
            this.ResetWindowPositionButton.Size = new System.Drawing.Size(119, 0);
            this.ResetWindowPositionButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
                new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_WINDOW_RESET_POSITION_SMALL)});
            this.ResetWindowPositionButton.TabIndex = 5;
            this.ResetWindowPositionButton.Text = "Reset Window Position";
            this.separator2.Id = "8f0a5a92-57c7-4fae-8962-1767eabe182d";
            this.separator2.Location = new System.Drawing.Point(150, -15);
            this.separator2.Margin = new System.Windows.Forms.Padding(3, 5, 3, 7);
            this.separator2.Name = "separator2";
            this.separator2.Size = new System.Drawing.Size(2, -34);
            this.separator2.TabIndex = 8;
            this.separator2.Text = "separator2";
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(922, 728);
            this.Controls.Add(this.FormControlsPanel);
            this.Controls.Add(this.SampleRibbon);
            this.Controls.Add(this.StatusBar);
            this.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(74)))), ((int)(((byte)(147)))));
            this.Name = "MainForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Elegant Ribbon UI Sample";
            this.SizeChanged += new System.EventHandler(this.MainForm_SizeChanged);
            ((System.ComponentModel.ISupportInitialize)(this.FormatTabPage)).EndInit();
            this.FormatTabPage.ResumeLayout(false);
            this.FormatTabPage.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PictureToolsAdjustGroup)).EndInit();
            this.PictureToolsAdjustGroup.ResumeLayout(false);
            this.PictureToolsAdjustGroup.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.BrightnessGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BrightnessGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ContrastGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ContrastGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.RecolorGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.RecolorGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PictureToolsPictureStylesGroup)).EndInit();
            this.PictureToolsPictureStylesGroup.ResumeLayout(false);
            this.PictureToolsPictureStylesGroup.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.PictureToolsQuickStylesGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PictureToolsQuickStylesGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PictureShapeGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PictureShapeGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.popupMenu7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.popupMenu16)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PresetGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.PresetGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ShadowGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ShadowGallery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ReflectionGallery.Popup)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ReflectionGallery)).EndInit();
        }
    }
}
