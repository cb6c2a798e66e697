/*
 * Sets captions, images, key tips, sizes and popup items for application-menu drop-downs and the
 * Home tab's ribbon groups.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using System.Drawing;
using Elegant.Ui;

namespace Elegant.Ui.Samples.RibbonUISample
{
	public partial class MainForm : System.Windows.Forms.Form
	{		
		private void InitializeComponentPart9()
		{
			this.PrintPreviewOfPrintOfApplicationMenuButton.Text = "Print Preview";
			this.PrepareDropDown.Id = "6935f512-1879-480b-9260-6aa5cc46ac4a";
			PrepareDropDown.KeyTip = "E";
			PrepareDropDown.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Prepare_Large)});
			this.PrepareDropDown.Location = new System.Drawing.Point(0, 187);
			PrepareDropDown.Margin = new System.Windows.Forms.Padding(0);
			this.PrepareDropDown.Name = "PrepareDropDown";
			PrepareDropDown.Popup = applicationMenuRightPanePopupMenu4;
			this.PrepareDropDown.Size = new System.Drawing.Size(149, 34);
			this.PrepareDropDown.TabIndex = 9;
			this.PrepareDropDown.Text = "Prepare";
			PrepareDropDown.TogglePopupByClickWhenOpen = false;
			
			this.applicationMenuRightPanePopupMenu4.Items.AddRange(new System.Windows.Forms.Control[] {
							this.PrepareTheDocumentForDistributionSeparator,
							this.PropertiesButton,
							this.InspectDocumentButton,
							this.EncryptDocumentButton,
							this.RestrictPermissionDropDown,
							this.AddADigitalSignatureButton,
							this.MarkAsFinalButton,
							this.RunCompatibilityCheckerButton});
			applicationMenuRightPanePopupMenu4.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowRight;
			applicationMenuRightPanePopupMenu4.Size = new System.Drawing.Size(100, 100);
			this.PrepareTheDocumentForDistributionSeparator.Id = "0b04f2db-d5f0-44cb-9693-bebbb18a94a0";
			this.PrepareTheDocumentForDistributionSeparator.Location = new System.Drawing.Point(2, 2);
			PrepareTheDocumentForDistributionSeparator.Margin = new System.Windows.Forms.Padding(0);
			this.PrepareTheDocumentForDistributionSeparator.Name = "PrepareTheDocumentForDistributionSeparator";
			PrepareTheDocumentForDistributionSeparator.Orientation = Elegant.Ui.SeparatorOrientation.SpanningMenus;
			this.PrepareTheDocumentForDistributionSeparator.Size = new System.Drawing.Size(296, 27);
			this.PrepareTheDocumentForDistributionSeparator.TabIndex = 11;
			this.PrepareTheDocumentForDistributionSeparator.Text = "Prepare the document for distribution";
			PropertiesButton.DescriptionText = "View and edit document properties, such as Title, Author, and Keywords.";
			this.PropertiesButton.Id = "93db1407-771d-41dd-ae35-77dcf694105e";
			PropertiesButton.KeyTip = "P";
			PropertiesButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Properties_Large)});
			this.PropertiesButton.Location = new System.Drawing.Point(2, 29);
			PropertiesButton.Margin = new System.Windows.Forms.Padding(0);
			this.PropertiesButton.Name = "PropertiesButton";
			this.PropertiesButton.Size = new System.Drawing.Size(296, 38);
			this.PropertiesButton.TabIndex = 3;
			this.PropertiesButton.Text = "Properties";
			InspectDocumentButton.DescriptionText = "Check the document for hidden metadata or personal information.";
			this.InspectDocumentButton.Id = "20432710-5f0b-40f1-b25d-9c5206aca62c";
			InspectDocumentButton.KeyTip = "I";
			InspectDocumentButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InspectDocument_Large)});
			this.InspectDocumentButton.Location = new System.Drawing.Point(2, 67);
			InspectDocumentButton.Margin = new System.Windows.Forms.Padding(0);
			this.InspectDocumentButton.Name = "InspectDocumentButton";
			this.InspectDocumentButton.Size = new System.Drawing.Size(296, 38);
			this.InspectDocumentButton.TabIndex = 4;
			this.InspectDocumentButton.Text = "Inspect Document";
			EncryptDocumentButton.DescriptionText = "Increase the security of the document by adding encryption.";
			this.EncryptDocumentButton.Id = "60de1793-0ad1-484c-97ad-8a8bcc5ade8a";
			EncryptDocumentButton.KeyTip = "E";
			EncryptDocumentButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EncryptDocument_Large)});
			this.EncryptDocumentButton.Location = new System.Drawing.Point(2, 105);
			EncryptDocumentButton.Margin = new System.Windows.Forms.Padding(0);
			this.EncryptDocumentButton.Name = "EncryptDocumentButton";
			this.EncryptDocumentButton.Size = new System.Drawing.Size(296, 38);
			this.EncryptDocumentButton.TabIndex = 5;
			this.EncryptDocumentButton.Text = "Encrypt Document";
			RestrictPermissionDropDown.DescriptionText = "Grant people access while restricting their ability to edit, copy, and print.";
			this.RestrictPermissionDropDown.Id = "e08668ff-6de7-4c52-a9e5-c68bfe743083";
			RestrictPermissionDropDown.KeyTip = "R";
			RestrictPermissionDropDown.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RestrictPermission_Large)});
			this.RestrictPermissionDropDown.Location = new System.Drawing.Point(2, 143);
			RestrictPermissionDropDown.Margin = new System.Windows.Forms.Padding(0);
			this.RestrictPermissionDropDown.Name = "RestrictPermissionDropDown";
			RestrictPermissionDropDown.Popup = popupMenu61;
			this.RestrictPermissionDropDown.Size = new System.Drawing.Size(296, 34);
			this.RestrictPermissionDropDown.TabIndex = 6;
			this.RestrictPermissionDropDown.Text = "Restrict Permission";
			RestrictPermissionDropDown.TogglePopupByClickWhenOpen = false;
			
			this.popupMenu61.Items.AddRange(new System.Windows.Forms.Control[] {
							this.UnrestrictedAccessOfRestrictPermissionToggleButton,
							this.RestrictedAccessToggleButton,
							this.separator21,
							this.ManageCredentialsOfRestrictPermissionButton});
			popupMenu61.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowRight;
			popupMenu61.Size = new System.Drawing.Size(100, 100);
			UnrestrictedAccessOfRestrictPermissionToggleButton.Id = "44b21315-d0c1-4061-9df0-519a788431ab";
			UnrestrictedAccessOfRestrictPermissionToggleButton.KeyTip = "U";
			this.UnrestrictedAccessOfRestrictPermissionToggleButton.Location = new System.Drawing.Point(2, 2);
			UnrestrictedAccessOfRestrictPermissionToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.UnrestrictedAccessOfRestrictPermissionToggleButton.Name = "UnrestrictedAccessOfRestrictPermissionToggleButton";
			this.UnrestrictedAccessOfRestrictPermissionToggleButton.Size = new System.Drawing.Size(154, 21);
			this.UnrestrictedAccessOfRestrictPermissionToggleButton.TabIndex = 3;
			this.UnrestrictedAccessOfRestrictPermissionToggleButton.Text = "&Unrestricted Access";
			RestrictedAccessToggleButton.Id = "86dfed93-e78e-4fbe-b2ff-84e1c3288c15";
			RestrictedAccessToggleButton.KeyTip = "R";
			this.RestrictedAccessToggleButton.Location = new System.Drawing.Point(2, 23);
			RestrictedAccessToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.RestrictedAccessToggleButton.Name = "RestrictedAccessToggleButton";
			this.RestrictedAccessToggleButton.Size = new System.Drawing.Size(154, 21);
			this.RestrictedAccessToggleButton.TabIndex = 4;
			this.RestrictedAccessToggleButton.Text = "&Restricted Access";
			separator21.Id = "46219410-b8ea-444b-b0c8-072a317cdf20";
			this.separator21.Location = new System.Drawing.Point(2, 44);
			separator21.Margin = new System.Windows.Forms.Padding(0);
			this.separator21.Name = "separator21";
			separator21.Orientation = Elegant.Ui.SeparatorOrientation.SpanningMenus;
			this.separator21.Size = new System.Drawing.Size(154, 5);
			this.separator21.TabIndex = 5;
			this.separator21.Text = "separator21";
			ManageCredentialsOfRestrictPermissionButton.Id = "ced6048d-e72c-48fe-981f-9a6f83a01348";
			ManageCredentialsOfRestrictPermissionButton.KeyTip = "M";
			this.ManageCredentialsOfRestrictPermissionButton.Location = new System.Drawing.Point(2, 49);
			ManageCredentialsOfRestrictPermissionButton.Margin = new System.Windows.Forms.Padding(0);
			this.ManageCredentialsOfRestrictPermissionButton.Name = "ManageCredentialsOfRestrictPermissionButton";
			this.ManageCredentialsOfRestrictPermissionButton.Size = new System.Drawing.Size(154, 21);
			this.ManageCredentialsOfRestrictPermissionButton.TabIndex = 6;
			this.ManageCredentialsOfRestrictPermissionButton.Text = "&Manage Credentials";
			AddADigitalSignatureButton.DescriptionText = "Ensure the integrity of the document by adding an invisible digital signature.";
			this.AddADigitalSignatureButton.Id = "493f4205-96a9-43f9-9e38-669e44af7a37";
			AddADigitalSignatureButton.KeyTip = "S";
			AddADigitalSignatureButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AddADigitalSignature_Large)});
			this.AddADigitalSignatureButton.Location = new System.Drawing.Point(2, 177);
			AddADigitalSignatureButton.Margin = new System.Windows.Forms.Padding(0);
			this.AddADigitalSignatureButton.Name = "AddADigitalSignatureButton";
			this.AddADigitalSignatureButton.Size = new System.Drawing.Size(296, 38);
			this.AddADigitalSignatureButton.TabIndex = 7;
			this.AddADigitalSignatureButton.Text = "Add a Digital Signature";
			MarkAsFinalButton.DescriptionText = "Let readers know the document is final and make it read-only.";
			this.MarkAsFinalButton.Id = "25c09942-7558-4563-b8b9-93d3d33cb84c";
			MarkAsFinalButton.KeyTip = "F";
			MarkAsFinalButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MarkAsFinal_Large)});
			this.MarkAsFinalButton.Location = new System.Drawing.Point(2, 215);
			MarkAsFinalButton.Margin = new System.Windows.Forms.Padding(0);
			this.MarkAsFinalButton.Name = "MarkAsFinalButton";
			this.MarkAsFinalButton.Size = new System.Drawing.Size(296, 38);
			this.MarkAsFinalButton.TabIndex = 8;
			this.MarkAsFinalButton.Text = "Mark as Final";
			RunCompatibilityCheckerButton.DescriptionText = "Check for features not supported by earlier versions of Word.";
			this.RunCompatibilityCheckerButton.Id = "a7fb8cf1-ad76-4804-9655-95727fa13821";
			RunCompatibilityCheckerButton.KeyTip = "C";
			RunCompatibilityCheckerButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RunCompatibilityChecker_Large)});
			this.RunCompatibilityCheckerButton.Location = new System.Drawing.Point(2, 253);
			RunCompatibilityCheckerButton.Margin = new System.Windows.Forms.Padding(0);
			this.RunCompatibilityCheckerButton.Name = "RunCompatibilityCheckerButton";
			this.RunCompatibilityCheckerButton.Size = new System.Drawing.Size(296, 38);
			this.RunCompatibilityCheckerButton.TabIndex = 9;
			this.RunCompatibilityCheckerButton.Text = "Run Compatibility Checker";
			this.SendDropDown.Id = "475fc434-3258-4e44-adc9-ff8831c049b5";
			SendDropDown.KeyTip = "D";
			SendDropDown.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Send_Large)});
			this.SendDropDown.Location = new System.Drawing.Point(0, 221);
			SendDropDown.Margin = new System.Windows.Forms.Padding(0);
			this.SendDropDown.Name = "SendDropDown";
			SendDropDown.Popup = applicationMenuRightPanePopupMenu2;
			this.SendDropDown.Size = new System.Drawing.Size(149, 34);
			this.SendDropDown.TabIndex = 10;
			this.SendDropDown.Text = "Send";
			SendDropDown.TogglePopupByClickWhenOpen = false;
			
			this.applicationMenuRightPanePopupMenu2.Items.AddRange(new System.Windows.Forms.Control[] {
							this.SendACopyOfTheDocumentToOtherPeopleSeparator,
							this.EmailOfSendButton,
							this.InternetFaxOfSendButton});
			applicationMenuRightPanePopupMenu2.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowRight;
			applicationMenuRightPanePopupMenu2.Size = new System.Drawing.Size(100, 100);
			this.SendACopyOfTheDocumentToOtherPeopleSeparator.Id = "4a02939a-513c-4459-a6f2-ffd85d657b75";
			this.SendACopyOfTheDocumentToOtherPeopleSeparator.Location = new System.Drawing.Point(2, 2);
			SendACopyOfTheDocumentToOtherPeopleSeparator.Margin = new System.Windows.Forms.Padding(0);
			this.SendACopyOfTheDocumentToOtherPeopleSeparator.Name = "SendACopyOfTheDocumentToOtherPeopleSeparator";
			SendACopyOfTheDocumentToOtherPeopleSeparator.Orientation = Elegant.Ui.SeparatorOrientation.SpanningMenus;
			this.SendACopyOfTheDocumentToOtherPeopleSeparator.Size = new System.Drawing.Size(296, 27);
			this.SendACopyOfTheDocumentToOtherPeopleSeparator.TabIndex = 6;
			this.SendACopyOfTheDocumentToOtherPeopleSeparator.Text = "Send a copy of the document to other people";
			EmailOfSendButton.DescriptionText = "Send a copy of the document in an e-mail message as an attachment.";
			this.EmailOfSendButton.Id = "d60b0bbe-4285-4845-bbfd-3979f67d813d";
			EmailOfSendButton.KeyTip = "E";
			EmailOfSendButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Email_Large)});
			this.EmailOfSendButton.Location = new System.Drawing.Point(2, 29);
			EmailOfSendButton.Margin = new System.Windows.Forms.Padding(0);
			this.EmailOfSendButton.Name = "EmailOfSendButton";
			this.EmailOfSendButton.Size = new System.Drawing.Size(296, 38);
			this.EmailOfSendButton.TabIndex = 3;
			this.EmailOfSendButton.Text = "E-mail";
			InternetFaxOfSendButton.DescriptionText = "Use an Internet fax service to fax the document.";
			this.InternetFaxOfSendButton.Id = "b3323f5e-dcc5-4645-9f34-667539246d10";
			InternetFaxOfSendButton.KeyTip = "X";
			InternetFaxOfSendButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InternetFax_Large)});
			this.InternetFaxOfSendButton.Location = new System.Drawing.Point(2, 67);
			InternetFaxOfSendButton.Margin = new System.Windows.Forms.Padding(0);
			this.InternetFaxOfSendButton.Name = "InternetFaxOfSendButton";
			this.InternetFaxOfSendButton.Size = new System.Drawing.Size(296, 38);
			this.InternetFaxOfSendButton.TabIndex = 4;
			this.InternetFaxOfSendButton.Text = "Internet Fax";
			this.PublishDropDown.Id = "611bb7f5-ebb0-44cd-80f3-71f1837f1761";
			PublishDropDown.KeyTip = "U";
			PublishDropDown.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Publish_Large)});
			this.PublishDropDown.Location = new System.Drawing.Point(0, 255);
			PublishDropDown.Margin = new System.Windows.Forms.Padding(0);
			this.PublishDropDown.Name = "PublishDropDown";
			PublishDropDown.Popup = applicationMenuRightPanePopupMenu5;
			this.PublishDropDown.Size = new System.Drawing.Size(149, 34);
			this.PublishDropDown.TabIndex = 12;
			this.PublishDropDown.Text = "Publish";
			PublishDropDown.TogglePopupByClickWhenOpen = false;
			
			this.applicationMenuRightPanePopupMenu5.Items.AddRange(new System.Windows.Forms.Control[] {
							this.DistributeTheDocumentToOtherPeopleSeparator,
							this.BlogOfPublishButton,
							this.DocumentManagmentServerOfPublishButton,
							this.CreateDocumentWorkspaceOfPublishButton});
			applicationMenuRightPanePopupMenu5.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowRight;
			applicationMenuRightPanePopupMenu5.Size = new System.Drawing.Size(100, 100);
			this.DistributeTheDocumentToOtherPeopleSeparator.Id = "54c55907-a792-4360-a97a-3f8e0c7fefd0";
			this.DistributeTheDocumentToOtherPeopleSeparator.Location = new System.Drawing.Point(2, 2);
			DistributeTheDocumentToOtherPeopleSeparator.Margin = new System.Windows.Forms.Padding(0);
			this.DistributeTheDocumentToOtherPeopleSeparator.Name = "DistributeTheDocumentToOtherPeopleSeparator";
			DistributeTheDocumentToOtherPeopleSeparator.Orientation = Elegant.Ui.SeparatorOrientation.SpanningMenus;
			this.DistributeTheDocumentToOtherPeopleSeparator.Size = new System.Drawing.Size(296, 27);
			this.DistributeTheDocumentToOtherPeopleSeparator.TabIndex = 7;
			this.DistributeTheDocumentToOtherPeopleSeparator.Text = "Distribute the document to other people";
			BlogOfPublishButton.DescriptionText = "Create a new blog post with the content of the document.";
			this.BlogOfPublishButton.Id = "429edb20-d1bf-493b-8ce1-e3fcae6ca330";
			BlogOfPublishButton.KeyTip = "B";
			BlogOfPublishButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Blog_Large)});
			this.BlogOfPublishButton.Location = new System.Drawing.Point(2, 29);
			BlogOfPublishButton.Margin = new System.Windows.Forms.Padding(0);
			this.BlogOfPublishButton.Name = "BlogOfPublishButton";
			this.BlogOfPublishButton.Size = new System.Drawing.Size(296, 38);
			this.BlogOfPublishButton.TabIndex = 3;
			this.BlogOfPublishButton.Text = "Blog";
			DocumentManagmentServerOfPublishButton.DescriptionText = "Share the document by saving it to a document managment server.";
			this.DocumentManagmentServerOfPublishButton.Id = "af002c3c-511a-49a9-ae1a-283b9224f47e";
			DocumentManagmentServerOfPublishButton.KeyTip = "D";
			DocumentManagmentServerOfPublishButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DocumentManagementServer_Large)});
			this.DocumentManagmentServerOfPublishButton.Location = new System.Drawing.Point(2, 67);
			DocumentManagmentServerOfPublishButton.Margin = new System.Windows.Forms.Padding(0);
			this.DocumentManagmentServerOfPublishButton.Name = "DocumentManagmentServerOfPublishButton";
			this.DocumentManagmentServerOfPublishButton.Size = new System.Drawing.Size(296, 38);
			this.DocumentManagmentServerOfPublishButton.TabIndex = 4;
			this.DocumentManagmentServerOfPublishButton.Text = "Document Management Server";
			CreateDocumentWorkspaceOfPublishButton.DescriptionText = "Create a new site for the document and keep local copy synchronized.";
			this.CreateDocumentWorkspaceOfPublishButton.Id = "b0f58b8e-0c8d-433d-b63f-9bcf141415bf";
			CreateDocumentWorkspaceOfPublishButton.KeyTip = "C";
			CreateDocumentWorkspaceOfPublishButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CreateDocumentWorkspace_Large)});
			this.CreateDocumentWorkspaceOfPublishButton.Location = new System.Drawing.Point(2, 105);
			CreateDocumentWorkspaceOfPublishButton.Margin = new System.Windows.Forms.Padding(0);
			this.CreateDocumentWorkspaceOfPublishButton.Name = "CreateDocumentWorkspaceOfPublishButton";
			this.CreateDocumentWorkspaceOfPublishButton.Size = new System.Drawing.Size(296, 38);
			this.CreateDocumentWorkspaceOfPublishButton.TabIndex = 5;
			this.CreateDocumentWorkspaceOfPublishButton.Text = "Create Document Workspace";
			this.separator20.Id = "c0a6481b-0b77-43fe-860c-bcee6478e8b8";
			this.separator20.Location = new System.Drawing.Point(0, 289);
			separator20.Margin = new System.Windows.Forms.Padding(0);
			this.separator20.Name = "separator20";
			separator20.Orientation = Elegant.Ui.SeparatorOrientation.SpanningMenus;
			this.separator20.Size = new System.Drawing.Size(149, 5);
			this.separator20.TabIndex = 13;
			this.separator20.Text = "separator20";
			this.CloseOfApplicationMenuButton.Id = "b944e85e-19eb-4498-a3f8-74f7227855db";
			CloseOfApplicationMenuButton.KeyTip = "C";
			CloseOfApplicationMenuButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Close_Large)});
			this.CloseOfApplicationMenuButton.Location = new System.Drawing.Point(0, 294);
			CloseOfApplicationMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.CloseOfApplicationMenuButton.Name = "CloseOfApplicationMenuButton";
			this.CloseOfApplicationMenuButton.Size = new System.Drawing.Size(149, 38);
			this.CloseOfApplicationMenuButton.TabIndex = 14;
			this.CloseOfApplicationMenuButton.Text = "Close";
			this.CloseOfApplicationMenuButton.Click += new System.EventHandler(this.CloseOfApplicationMenuButton_Click);

			
			this.HomeTabPage.Controls.Add(this.ClipboardRibbonGroup);
			this.HomeTabPage.Controls.Add(this.FontGroup);
			this.HomeTabPage.Controls.Add(this.EditingRibbonGroup);
			this.HomeTabPage.Controls.Add(this.ParagraphRibbonGroup);
			this.HomeTabPage.Controls.Add(this.StylesGroup);
			this.HomeTabPage.Dock = DockStyle.Fill;
			this.HomeTabPage.Id = "55655f08-467b-439f-bf0b-63c634f52f99";
			HomeTabPage.KeyTip = "H";
			this.HomeTabPage.Location = new System.Drawing.Point(0, 0);
			this.HomeTabPage.Name = "HomeTabPage";
			this.HomeTabPage.Size = new System.Drawing.Size(922, 95);
			this.HomeTabPage.TabIndex = 0;
			this.HomeTabPage.Text = "Home";
			
			this.ClipboardRibbonGroup.Controls.Add(this.PasteDropDown);
			this.ClipboardRibbonGroup.Controls.Add(this.CutButton);
			this.ClipboardRibbonGroup.Controls.Add(this.CopyButton);
			this.ClipboardRibbonGroup.Controls.Add(this.FormatPainterButton);
			ClipboardRibbonGroup.DialogLauncherButtonKeyTip = "FO";
			ClipboardRibbonGroup.DialogLauncherButtonScreenTip.Caption = "Clipboard";
			ClipboardRibbonGroup.DialogLauncherButtonScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Clipboard_ScreenTip;
			ClipboardRibbonGroup.DialogLauncherButtonScreenTip.Text = "Show the Office Clipboard Task Pane.";
			this.ClipboardRibbonGroup.Id = "637ade18-6c39-41c7-b334-478eae472f0a";
			ClipboardRibbonGroup.KeyTip = "ZC";
			this.ClipboardRibbonGroup.Location = new System.Drawing.Point(4, 3);
			this.ClipboardRibbonGroup.Name = "ClipboardRibbonGroup";
			this.ClipboardRibbonGroup.Size = new System.Drawing.Size(77, 88);
			ClipboardRibbonGroup.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ClipboardGroupSmall)});
			this.ClipboardRibbonGroup.TabIndex = 0;
			this.ClipboardRibbonGroup.Text = "Clipboard";
			this.PasteDropDown.Id = "9a255bea-7f5f-4c4e-a356-b8c052ae1223";
			PasteDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			PasteDropDown.KeyTip = "W";
			PasteDropDown.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			this.PasteDropDown.Location = new System.Drawing.Point(4, 2);
			PasteDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PasteDropDown.Name = "PasteDropDown";
			PasteDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			PasteDropDown.Popup = popupMenu1;
			PasteDropDown.ScreenTip.Caption = "Paste";
			PasteDropDown.ScreenTip.Text = "Paste the contents of the Clipboard.";
			this.PasteDropDown.Size = new System.Drawing.Size(42, 66);
			PasteDropDown.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PasteSmall)});
			this.PasteDropDown.TabIndex = 0;
			this.PasteDropDown.Text = "Paste";
			
			this.popupMenu1.Items.AddRange(new System.Windows.Forms.Control[] {
							this.PasteButton,
							this.PasteSpecialButton,
							this.PasteAsHyperlinkButton});
			popupMenu1.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowLeft;
			popupMenu1.Size = new System.Drawing.Size(100, 100);
			PasteButton.CommandName = "Paste";
			this.PasteButton.Id = "2917353b-cdb7-4c7b-b142-58d9c83126a5";
			PasteButton.KeyTip = "P";
			this.PasteButton.Location = new System.Drawing.Point(2, 2);
			PasteButton.Margin = new System.Windows.Forms.Padding(0);
			this.PasteButton.Name = "PasteButton";
			this.PasteButton.Size = new System.Drawing.Size(147, 21);
			PasteButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PasteSmall)});
			this.PasteButton.TabIndex = 3;
			this.PasteButton.Text = "Paste";
			PasteSpecialButton.CommandName = "PasteSpecial";
			this.PasteSpecialButton.Id = "58ed8646-ffd2-4ced-9994-a633d532d5d4";
			PasteSpecialButton.KeyTip = "S";
			this.PasteSpecialButton.Location = new System.Drawing.Point(2, 23);
			PasteSpecialButton.Margin = new System.Windows.Forms.Padding(0);
			this.PasteSpecialButton.Name = "PasteSpecialButton";
			this.PasteSpecialButton.Size = new System.Drawing.Size(147, 21);
			PasteSpecialButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PasteSpecial)});
			this.PasteSpecialButton.TabIndex = 4;
			this.PasteSpecialButton.Text = "Paste Special...";
			PasteAsHyperlinkButton.CommandName = "PasteAsHyperlink";
			this.PasteAsHyperlinkButton.Enabled = false;
			this.PasteAsHyperlinkButton.Id = "333c9f39-9937-419c-bc8f-1119b38c2359";
			PasteAsHyperlinkButton.KeyTip = "H";
			this.PasteAsHyperlinkButton.Location = new System.Drawing.Point(2, 44);
			PasteAsHyperlinkButton.Margin = new System.Windows.Forms.Padding(0);
			this.PasteAsHyperlinkButton.Name = "PasteAsHyperlinkButton";
			this.PasteAsHyperlinkButton.Size = new System.Drawing.Size(147, 21);
			PasteAsHyperlinkButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_HYPERLINK_SMALL)});
			this.PasteAsHyperlinkButton.TabIndex = 5;
			this.PasteAsHyperlinkButton.Text = "Paste as Hyperlink";
			CutButton.CommandName = "Cut";
			this.CutButton.Id = "3dfb2c6a-7cf5-436f-af5d-342de5b1c527";
			CutButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			CutButton.KeyTip = "X";
			CutButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			ClipboardRibbonGroup.SetLayoutGroupName(this.CutButton, "1");
			this.CutButton.Location = new System.Drawing.Point(48, 2);
			CutButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.CutButton.Name = "CutButton";
			CutButton.Padding = new System.Windows.Forms.Padding(3);
			CutButton.ScreenTip.Caption = "Cut";
			CutButton.ScreenTip.Text = "Cut the selection from the document and put it on the Clipboard.";
			this.CutButton.Size = new System.Drawing.Size(24, 22);
			CutButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_CUT_SMALL)});
			this.CutButton.TabIndex = 1;
			this.CutButton.Text = "Cut";
			CopyButton.CommandName = "Copy";
			this.CopyButton.Id = "60eced75-af63-4818-87bd-68da5bf690f3";
			CopyButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			CopyButton.KeyTip = "C";
			CopyButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			ClipboardRibbonGroup.SetLayoutGroupName(this.CopyButton, "1");
			this.CopyButton.Location = new System.Drawing.Point(48, 24);
			CopyButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.CopyButton.Name = "CopyButton";
			CopyButton.Padding = new System.Windows.Forms.Padding(3);
			CopyButton.ScreenTip.Caption = "Copy";
			CopyButton.ScreenTip.Text = "Copy the selection and put it on the Clipboard.";
			this.CopyButton.Size = new System.Drawing.Size(24, 22);
			CopyButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_COPY_SMALL)});
			this.CopyButton.TabIndex = 2;
			this.CopyButton.Text = "Copy";
			FormatPainterButton.CommandName = "FormatPainter";
			this.FormatPainterButton.Id = "820f0f29-8799-4f02-8c96-9fcec6b8bd8e";
			FormatPainterButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			FormatPainterButton.KeyTip = "FP";
			FormatPainterButton.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_PASTE_BIG)});
			ClipboardRibbonGroup.SetLayoutGroupName(this.FormatPainterButton, "1");
			this.FormatPainterButton.Location = new System.Drawing.Point(48, 46);
			FormatPainterButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.FormatPainterButton.Name = "FormatPainterButton";
			FormatPainterButton.Padding = new System.Windows.Forms.Padding(3);
			FormatPainterButton.ScreenTip.Caption = "Format Painter";
			FormatPainterButton.ScreenTip.Text = "Copy formatting from one place and apply it to another.\r\n\r\nDouble-click this but" +
			"ton to apply the same formatting to multiple places in the document.";
			this.FormatPainterButton.Size = new System.Drawing.Size(24, 22);
			FormatPainterButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_CLEAR_SMALL)});
			this.FormatPainterButton.TabIndex = 3;
			this.FormatPainterButton.Text = "Format Painter";
			
			this.FontGroup.Controls.Add(this.fontComboBox1);
			this.FontGroup.Controls.Add(this.comboBox1);
			this.FontGroup.Controls.Add(this.FontFlagsButtonGroup);
			FontGroup.DialogLauncherButtonKeyTip = "FN";
			FontGroup.DialogLauncherButtonScreenTip.Caption = "Font";
			FontGroup.DialogLauncherButtonScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Font_ScreenTip;
			FontGroup.DialogLauncherButtonScreenTip.Text = "Show the Font dialog box.";
			this.FontGroup.Id = "9c4e36e4-8090-469e-9acf-c9dab67086bf";
			FontGroup.KeyTip = "ZF";
			this.FontGroup.Location = new System.Drawing.Point(83, 3);
			this.FontGroup.Name = "FontGroup";
			this.FontGroup.Size = new System.Drawing.Size(139, 88);
			FontGroup.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FontGroupSmall)});
			this.FontGroup.TabIndex = 4;
			this.FontGroup.Text = "Font";
			this.fontComboBox1.CommandName = "FontFamily";
			fontComboBox1.DisplayMember = "Name";
			fontComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed;
			fontComboBox1.DropDownHeight = 400;
			fontComboBox1.DropDownWidth = 200;
			fontComboBox1.DroppedDown = false;
			fontComboBox1.FormatInfo = null;
			fontComboBox1.FormatString = "";
			fontComboBox1.FormattingEnabled = false;
			this.fontComboBox1.Id = "366dcbbe-ec81-475f-bb48-0f3764b03ed3";
			fontComboBox1.KeyTip = "FF";
			fontComboBox1.LabelText = "Font Family";
			this.fontComboBox1.Location = new System.Drawing.Point(4, 2);
			fontComboBox1.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.fontComboBox1.Name = "fontComboBox1";
			fontComboBox1.ScreenTip.Caption = "Font";
			fontComboBox1.ScreenTip.Text = "Change the font face.";
			this.fontComboBox1.Size = new System.Drawing.Size(116, 22);
			fontComboBox1.Sorted = false;
			this.fontComboBox1.TabIndex = 0;
			this.fontComboBox1.Text = "Arial";
			fontComboBox1.TextEditorWidth = 97;
			this.comboBox1.CommandName = "FontSize";
			comboBox1.DrawMode = System.Windows.Forms.DrawMode.Normal;
			comboBox1.DroppedDown = false;
			comboBox1.FormatInfo = null;
			comboBox1.FormatString = "";
			comboBox1.FormattingEnabled = false;
			this.comboBox1.Id = "9dbdae3b-73d3-4052-865e-27cd037c2e51";
			this.comboBox1.Items.AddRange(new object[] {
							"8",
							"9",
							"10",
							"11",
							"12",
							"14",
							"16",
							"18",
							"20",
							"22",
							"24",
							"26",
							"28",
							"36",
							"48",
							"72"});
			comboBox1.KeyTip = "FS";
			comboBox1.LabelAreaWidthTemplate = "Font Family";
			comboBox1.LabelText = "Font Size";
			this.comboBox1.Location = new System.Drawing.Point(4, 24);
			comboBox1.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.comboBox1.Name = "comboBox1";
			comboBox1.ScreenTip.Caption = "Font Size";
			comboBox1.ScreenTip.Text = "Change the font size.";
			this.comboBox1.Size = new System.Drawing.Size(116, 22);
			comboBox1.Sorted = false;
			this.comboBox1.TabIndex = 1;
			this.comboBox1.Text = "11";
			comboBox1.TextEditorWidth = 97;
			this.FontFlagsButtonGroup.AutoSize = true;
			this.FontFlagsButtonGroup.Controls.Add(this.BoldToggleButton);
			this.FontFlagsButtonGroup.Controls.Add(this.ItalicToggleButton);
			this.FontFlagsButtonGroup.Controls.Add(this.UnderlineToggleButton);
			this.FontFlagsButtonGroup.Controls.Add(this.LowerIndexToggleButton);
			this.FontFlagsButtonGroup.Controls.Add(this.UpperIndexToggleButton);
			this.FontFlagsButtonGroup.Id = "4b1345ab-8324-4186-8f13-b625eab059f1";
			this.FontFlagsButtonGroup.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupControlGroupInformativenessLevel:Tight";
			this.FontFlagsButtonGroup.Location = new System.Drawing.Point(4, 46);
			this.FontFlagsButtonGroup.Name = "FontFlagsButtonGroup";
			this.FontFlagsButtonGroup.Size = new System.Drawing.Size(130, 22);
			this.FontFlagsButtonGroup.TabIndex = 2;
			BoldToggleButton.CommandName = "Bold";
			this.BoldToggleButton.Id = "eba387c1-f1ff-404d-a000-2576dcbc5bf7";
			BoldToggleButton.KeyTip = "1";
			this.BoldToggleButton.Location = new System.Drawing.Point(0, 0);
			BoldToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.BoldToggleButton.Name = "BoldToggleButton";
			BoldToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			BoldToggleButton.ScreenTip.Caption = "Bold";
			BoldToggleButton.ScreenTip.Text = "Make the selected text bold.";
			this.BoldToggleButton.Size = new System.Drawing.Size(24, 22);
			BoldToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Bold)});
			this.BoldToggleButton.TabIndex = 0;
			this.BoldToggleButton.Text = "toggleButton8";
			ItalicToggleButton.CommandName = "Italic";
			this.ItalicToggleButton.Id = "81d5643d-4f57-46e9-bacc-eeed4d7fd5c0";
			ItalicToggleButton.KeyTip = "2";
			this.ItalicToggleButton.Location = new System.Drawing.Point(24, 0);
			ItalicToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.ItalicToggleButton.Name = "ItalicToggleButton";
			ItalicToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			ItalicToggleButton.ScreenTip.Caption = "Italic";
			ItalicToggleButton.ScreenTip.Text = "Italicize the selected text.";
			this.ItalicToggleButton.Size = new System.Drawing.Size(24, 22);
			ItalicToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Italic)});
			this.ItalicToggleButton.TabIndex = 1;
			this.ItalicToggleButton.Text = "toggleButton8";
			UnderlineToggleButton.CommandName = "Underline";
			this.UnderlineToggleButton.Id = "22c35f35-5b38-48b6-8378-3dd289ac86ac";
			UnderlineToggleButton.KeyTip = "3";
			this.UnderlineToggleButton.Location = new System.Drawing.Point(48, 0);
			UnderlineToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.UnderlineToggleButton.Name = "UnderlineToggleButton";
			UnderlineToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			UnderlineToggleButton.ScreenTip.Caption = "Underline";
			UnderlineToggleButton.ScreenTip.Text = "Underline the selected text.";
			this.UnderlineToggleButton.Size = new System.Drawing.Size(24, 22);
			UnderlineToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Underline)});
			this.UnderlineToggleButton.TabIndex = 2;
			this.UnderlineToggleButton.Text = "toggleButton8";
			LowerIndexToggleButton.CommandName = "LowerIndex";
			this.LowerIndexToggleButton.Id = "ccdf0612-04c3-4705-b471-96519e5e7760";
			LowerIndexToggleButton.KeyTip = "4";
			this.LowerIndexToggleButton.Location = new System.Drawing.Point(72, 0);
			LowerIndexToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.LowerIndexToggleButton.Name = "LowerIndexToggleButton";
			LowerIndexToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			LowerIndexToggleButton.RadioGroupName = "";
			LowerIndexToggleButton.ScreenTip.Caption = "Subscript";
			LowerIndexToggleButton.ScreenTip.Text = "Create small letters below the text baseline.";
			this.LowerIndexToggleButton.Size = new System.Drawing.Size(24, 22);
			LowerIndexToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.LowerIndex)});
			this.LowerIndexToggleButton.TabIndex = 3;
			this.LowerIndexToggleButton.Text = "toggleButton8";
			UpperIndexToggleButton.CommandName = "UpperIndex";
			this.UpperIndexToggleButton.Id = "04ef42d1-a63e-4dd9-957b-7ee624f64739";
			UpperIndexToggleButton.KeyTip = "5";
			this.UpperIndexToggleButton.Location = new System.Drawing.Point(96, 0);
			UpperIndexToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.UpperIndexToggleButton.Name = "UpperIndexToggleButton";
			UpperIndexToggleButton.Padding = new System.Windows.Forms.Padding(4, 3, 4, 3);
			UpperIndexToggleButton.RadioGroupName = "";
			UpperIndexToggleButton.ScreenTip.Caption = "Superscript";
			UpperIndexToggleButton.ScreenTip.Text = "Create small letters above the line of text.\r\n\r\nTo create a footnote, click Insert" +
			" Footnote on the References tab.";
			this.UpperIndexToggleButton.Size = new System.Drawing.Size(24, 22);
			UpperIndexToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.UpperIndex)});
			this.UpperIndexToggleButton.TabIndex = 4;
			this.UpperIndexToggleButton.Text = "toggleButton8";
			
			this.EditingRibbonGroup.Controls.Add(this.FindDropDown);
			this.EditingRibbonGroup.Controls.Add(this.ReplaceButton);
			this.EditingRibbonGroup.Controls.Add(this.GoToButton);
			this.EditingRibbonGroup.Controls.Add(this.SelectDropDown);
			EditingRibbonGroup.DialogLauncherButtonVisible = false;
			this.EditingRibbonGroup.Id = "326a639a-b037-4133-8f74-b7d52118ba80";
			EditingRibbonGroup.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
			EditingRibbonGroup.KeyTip = "ZE";
			this.EditingRibbonGroup.Location = new System.Drawing.Point(224, 3);
			this.EditingRibbonGroup.Name = "EditingRibbonGroup";
			this.EditingRibbonGroup.Size = new System.Drawing.Size(82, 88);
			EditingRibbonGroup.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EditingGroupSmall)});
			this.EditingRibbonGroup.TabIndex = 1;
			this.EditingRibbonGroup.Text = "Editing";
			this.FindDropDown.Id = "5c245057-a56b-4a69-b57c-03d10a2bc1aa";
			FindDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			FindDropDown.KeyTip = "FD";
			FindDropDown.LargeImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_FIND_BIG)});
			this.FindDropDown.Location = new System.Drawing.Point(4, 2);
			FindDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.FindDropDown.Name = "FindDropDown";
			FindDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			FindDropDown.Popup = popupMenu2;
			FindDropDown.ScreenTip.Caption = "Find";
			FindDropDown.ScreenTip.Text = "Find text in the document.";
			this.FindDropDown.Size = new System.Drawing.Size(42, 66);
			FindDropDown.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EditingGroupSmall)});
			this.FindDropDown.TabIndex = 1;
			this.FindDropDown.Text = "Find";
			
			this.popupMenu2.Items.AddRange(new System.Windows.Forms.Control[] {
							this.FindButton,
							this.GoToButton1,
							this.separator5,
							this.Item1Button,
							this.Item2Button,
							this.Item3Button});
			popupMenu2.PlacementMode = Elegant.Ui.PopupPlacementMode.BelowLeft;
			popupMenu2.Size = new System.Drawing.Size(100, 100);
			FindButton.CommandName = "Find";
			this.FindButton.Id = "ae67fbe5-1515-4a8d-9999-204b55c020ae";
			FindButton.KeyTip = "F";
			this.FindButton.Location = new System.Drawing.Point(2, 2);
			FindButton.Margin = new System.Windows.Forms.Padding(0);
			this.FindButton.Name = "FindButton";
			this.FindButton.Size = new System.Drawing.Size(138, 21);
			FindButton.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EditingGroupSmall)});
			this.FindButton.TabIndex = 3;
			this.FindButton.Text = "Find...";
			GoToButton1.CommandName = "GoTo";
			this.GoToButton1.Id = "cc483bc8-431c-453c-b929-ac4a62f02085";
			GoToButton1.KeyTip = "G";
			this.GoToButton1.Location = new System.Drawing.Point(2, 23);
			GoToButton1.Margin = new System.Windows.Forms.Padding(0);
			this.GoToButton1.Name = "GoToButton1";
			this.GoToButton1.Size = new System.Drawing.Size(138, 21);
			GoToButton1.SmallImages.Images.AddRange(new ControlImage[] {
							new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_EDIT_GOTO_SMALL)});
			this.GoToButton1.TabIndex = 4;
			this.GoToButton1.Text = "Go To...";
			this.separator5.Id = "0a057f37-773d-47dd-9c1c-0a5348bc867e";
		}
	}
}
