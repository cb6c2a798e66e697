/*
 * Main window of an image viewer: a ribbon with local and web image tabs and a contextual Image
 * tab group, a viewer area that fills the window, and a bottom pane. The constructor subscribes to
 * ApplicationCommands events, so shared command state drives the form rather than direct control
 * calls. The Image group shows only while Program.CurrentImage has a loaded Image. It is checked
 * again when the current image changes and when that image raises ImageDownloadComplete, which
 * goes through Invoke. A running slide show disables both galleries, and Make a Copy saves the
 * current image in a chosen format.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;
using Elegant.Ui.Samples.ImageViewerSample.Properties;
namespace Elegant.Ui.Samples.ImageViewerSample
{
	public class MainForm : Form
	{
		/// <summary>
		/// Lets the visibility update be passed to Control.Invoke so it runs on the thread that
		/// owns the form.
		/// </summary>
		private delegate void UpdateImageContextualTabGroupVisibilityDelegate(WebImage currentImage);

		private IContainer components;

		private Ribbon Ribbon;

		private RibbonTabPage LocalImagesRibbonTabPage;

		private FormFrameSkinner FormFrameSkinner;

		private ImageViewerControl ImageViewerControl;

		private RibbonGroup LocalImagesRibbonGroup;

		private LocalImagesGallery LocalImagesGallery;

		private RibbonGroup LocalImagesSettingsRibbonGroup;

		private RibbonTabPage GoogleImagesRibbonTabPage;

		private RibbonGroup GoogleImagesRibbonGroup;

		private GoogleImagesGallery GoogleImagesGallery;

		private Button ChooseLocalImagesLocationButton;

		private RibbonGroup GoogleImagesSettingsRibbonGroup;

		internal TextBox GoogleImagesSearchStringTextBox;

		private NumericUpDown GoogleImageCountNumericUpDown;

		private Button FetchGoogleImagesButton;

		private RibbonGroup FileRibbonGroup;

		private Button MakeImageCopyButton;

		private BottomPane BottomPane;

		private RibbonGroup ImageAdjustmentsRibbonGroup;

		private Button GrayscaleImageEffectButton;

		private DropDown AdjustImageBrightnessDropDown;

		private Button SepiaImageEffectButton;

		private Button NegativeImageEffectButton;

		private DropDown AdjustImageContrastDropDown;

		private ImageColorAdjustmentGallery ImageColorAdjustmentGallery;

		private RibbonGroup RecolorRibbonGroup;

		private RibbonContextualTabGroup ImageContextualTabGroup;

		private RibbonTabPage ImageAdjectmentsRibbonTabPage;

		protected override void Dispose(bool disposing)
		{
			if (disposing && this.components != null)
			{
				this.components.Dispose();
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Each BeginInit or SuspendLayout call here is paired with an EndInit or ResumeLayout near
		/// the end, so properties are applied as a batch before layout runs. The image count
		/// maximum is built from decimal bits {1000,0,0,0}, which gives 1000.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new Container();
			this.Ribbon = new Ribbon();
			this.ImageContextualTabGroup = new RibbonContextualTabGroup(this.components);
			this.ImageAdjectmentsRibbonTabPage = new RibbonTabPage();
			this.FileRibbonGroup = new RibbonGroup();
			this.MakeImageCopyButton = new Button();
			this.ImageAdjustmentsRibbonGroup = new RibbonGroup();
			this.GrayscaleImageEffectButton = new Button();
			this.SepiaImageEffectButton = new Button();
			this.NegativeImageEffectButton = new Button();
			this.AdjustImageBrightnessDropDown = new DropDown();
			this.AdjustImageContrastDropDown = new DropDown();
			this.RecolorRibbonGroup = new RibbonGroup();
			this.ImageColorAdjustmentGallery = new ImageColorAdjustmentGallery();
			this.GoogleImagesRibbonTabPage = new RibbonTabPage();
			this.GoogleImagesSettingsRibbonGroup = new RibbonGroup();
			this.GoogleImagesSearchStringTextBox = new TextBox();
			this.GoogleImageCountNumericUpDown = new NumericUpDown();
			this.GoogleImagesRibbonGroup = new RibbonGroup();
			this.FetchGoogleImagesButton = new Button();
			this.GoogleImagesGallery = new GoogleImagesGallery();
			this.LocalImagesRibbonTabPage = new RibbonTabPage();
			this.LocalImagesSettingsRibbonGroup = new RibbonGroup();
			this.ChooseLocalImagesLocationButton = new Button();
			this.LocalImagesRibbonGroup = new RibbonGroup();
			this.LocalImagesGallery = new LocalImagesGallery();
			this.FormFrameSkinner = new FormFrameSkinner();
			this.ImageViewerControl = new ImageViewerControl();
			this.BottomPane = new BottomPane();
			new ThemeSelector(this.components);
			this.Ribbon.BeginInit();
			this.ImageAdjectmentsRibbonTabPage.BeginInit();
			this.ImageAdjectmentsRibbonTabPage.SuspendLayout();
			this.FileRibbonGroup.BeginInit();
			this.FileRibbonGroup.SuspendLayout();
			this.ImageAdjustmentsRibbonGroup.BeginInit();
			this.ImageAdjustmentsRibbonGroup.SuspendLayout();
			this.RecolorRibbonGroup.BeginInit();
			this.RecolorRibbonGroup.SuspendLayout();
			this.ImageColorAdjustmentGallery.BeginInit();
			this.ImageColorAdjustmentGallery.Popup.BeginInit();
			this.GoogleImagesRibbonTabPage.BeginInit();
			this.GoogleImagesRibbonTabPage.SuspendLayout();
			this.GoogleImagesSettingsRibbonGroup.BeginInit();
			this.GoogleImagesSettingsRibbonGroup.SuspendLayout();
			this.GoogleImageCountNumericUpDown.BeginInit();
			this.GoogleImagesRibbonGroup.BeginInit();
			this.GoogleImagesRibbonGroup.SuspendLayout();
			this.GoogleImagesGallery.BeginInit();
			this.GoogleImagesGallery.Popup.BeginInit();
			this.LocalImagesRibbonTabPage.BeginInit();
			this.LocalImagesRibbonTabPage.SuspendLayout();
			this.LocalImagesSettingsRibbonGroup.BeginInit();
			this.LocalImagesSettingsRibbonGroup.SuspendLayout();
			this.LocalImagesRibbonGroup.BeginInit();
			this.LocalImagesRibbonGroup.SuspendLayout();
			this.LocalImagesGallery.BeginInit();
			this.LocalImagesGallery.Popup.BeginInit();
			base.SuspendLayout();
			this.Ribbon.ApplicationButtonVisible = false;
			ListWithEvents<RibbonContextualTabGroup> contextualTabGroups = this.Ribbon.ContextualTabGroups;
			RibbonContextualTabGroup[] contextualTabGroupArray = new RibbonContextualTabGroup[1];
			contextualTabGroupArray[0] = this.ImageContextualTabGroup;
			contextualTabGroups.AddRange(contextualTabGroupArray);
			this.Ribbon.CurrentTabPage = this.GoogleImagesRibbonTabPage;
			this.Ribbon.Dock = DockStyle.Top;
			this.Ribbon.Location = new Point(0, 0);
			this.Ribbon.Name = "Ribbon";
			this.Ribbon.QuickAccessToolbarPlacementMode = QuickAccessToolbarPlacementMode.Above;
			this.Ribbon.Size = new Size(957, 158);
			this.Ribbon.TabIndex = 0;
			RibbonTabPageCollection ribbonTabPages = this.Ribbon.TabPages;
			RibbonTabPage[] ribbonTabPageArray = new RibbonTabPage[2];
			ribbonTabPageArray[0] = this.LocalImagesRibbonTabPage;
			ribbonTabPageArray[1] = this.GoogleImagesRibbonTabPage;
			ribbonTabPages.AddRange(ribbonTabPageArray);
			this.ImageContextualTabGroup.Caption = "Image";
			this.ImageContextualTabGroup.Color = RibbonContextualTabGroupColor.Green;
			RibbonTabPageCollection imageTabPages = this.ImageContextualTabGroup.TabPages;
			RibbonTabPage[] imageTabPageArray = new RibbonTabPage[1];
			imageTabPageArray[0] = this.ImageAdjectmentsRibbonTabPage;
			imageTabPages.AddRange(imageTabPageArray);
			this.ImageAdjectmentsRibbonTabPage.Controls.Add(this.FileRibbonGroup);
			this.ImageAdjectmentsRibbonTabPage.Controls.Add(this.ImageAdjustmentsRibbonGroup);
			this.ImageAdjectmentsRibbonTabPage.Controls.Add(this.RecolorRibbonGroup);
			this.ImageAdjectmentsRibbonTabPage.Dock = DockStyle.Fill;
			this.ImageAdjectmentsRibbonTabPage.KeyTip = null;
			this.ImageAdjectmentsRibbonTabPage.Location = new Point(0, 0);
			this.ImageAdjectmentsRibbonTabPage.Name = "ImageAdjectmentsRibbonTabPage";
			this.ImageAdjectmentsRibbonTabPage.Size = new Size(957, 101);
			this.ImageAdjectmentsRibbonTabPage.TabIndex = 0;
			this.ImageAdjectmentsRibbonTabPage.Text = "Image Adjustments";
			this.FileRibbonGroup.Controls.Add(this.MakeImageCopyButton);
			this.FileRibbonGroup.DialogLauncherButtonVisible = false;
			this.FileRibbonGroup.Location = new Point(4, 3);
			this.FileRibbonGroup.Name = "FileRibbonGroup";
			this.FileRibbonGroup.Size = new Size(51, 0);
			this.FileRibbonGroup.SmallImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.FileSmall)
			});
			this.FileRibbonGroup.TabIndex = 0;
			this.FileRibbonGroup.Text = "File";
			this.MakeImageCopyButton.CommandName = "MakeImageCopy";
			this.MakeImageCopyButton.Id = "2717ac95-819b-4db8-b8fb-0e6ead90ef33";
			this.MakeImageCopyButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.MakeImageCopyButton.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.CopyImage)
			});
			this.MakeImageCopyButton.Location = new Point(4, 2);
			this.MakeImageCopyButton.Name = "MakeImageCopyButton";
			this.MakeImageCopyButton.Size = new Size(42, 0);
			this.MakeImageCopyButton.TabIndex = 0;
			this.MakeImageCopyButton.Text = "Make a Copy...";
			this.ImageAdjustmentsRibbonGroup.Controls.Add(this.GrayscaleImageEffectButton);
			this.ImageAdjustmentsRibbonGroup.Controls.Add(this.SepiaImageEffectButton);
			this.ImageAdjustmentsRibbonGroup.Controls.Add(this.NegativeImageEffectButton);
			this.ImageAdjustmentsRibbonGroup.Controls.Add(this.AdjustImageBrightnessDropDown);
			this.ImageAdjustmentsRibbonGroup.Controls.Add(this.AdjustImageContrastDropDown);
			this.ImageAdjustmentsRibbonGroup.DialogLauncherButtonVisible = false;
			this.ImageAdjustmentsRibbonGroup.Location = new Point(57, 3);
			this.ImageAdjustmentsRibbonGroup.Name = "ImageAdjustmentsRibbonGroup";
			this.ImageAdjustmentsRibbonGroup.Size = new Size(273, 0);
			this.ImageAdjustmentsRibbonGroup.SmallImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.AdjustmentsSmall)
			});
			this.ImageAdjustmentsRibbonGroup.TabIndex = 1;
			this.ImageAdjustmentsRibbonGroup.Text = "Adjustments";
			this.GrayscaleImageEffectButton.CommandName = "GrayscaleImageEffect";
			this.GrayscaleImageEffectButton.Id = "b52b8bd7-e904-406d-b09f-b6e7005ac719";
			this.GrayscaleImageEffectButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.GrayscaleImageEffectButton.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.GrayscaleEffect)
			});
			this.GrayscaleImageEffectButton.Location = new Point(104, 2);
			this.GrayscaleImageEffectButton.Name = "GrayscaleImageEffectButton";
			this.GrayscaleImageEffectButton.Size = new Size(51, 0);
			this.GrayscaleImageEffectButton.TabIndex = 0;
			this.GrayscaleImageEffectButton.Text = "Grayscale";
			this.SepiaImageEffectButton.CommandName = "SepiaImageEffect";
			this.SepiaImageEffectButton.Id = "9a87c855-40cd-45c7-9c47-903148b21812";
			this.SepiaImageEffectButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.SepiaImageEffectButton.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.SepiaEffect)
			});
			this.SepiaImageEffectButton.Location = new Point(104, 2);
			this.SepiaImageEffectButton.Name = "SepiaImageEffectButton";
			this.SepiaImageEffectButton.Size = new Size(42, 0);
			this.SepiaImageEffectButton.TabIndex = 2;
			this.SepiaImageEffectButton.Text = "Sepia";
			this.NegativeImageEffectButton.CommandName = "NegativeImageEffect";
			this.NegativeImageEffectButton.Id = "15f7664d-2a49-484a-87cd-17f6f5be3c85";
			this.NegativeImageEffectButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.NegativeImageEffectButton.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.NegativeEffect)
			});
			this.NegativeImageEffectButton.Location = new Point(104, 2);
			this.NegativeImageEffectButton.Name = "NegativeImageEffectButton";
			this.NegativeImageEffectButton.Size = new Size(47, 0);
			this.NegativeImageEffectButton.TabIndex = 3;
			this.NegativeImageEffectButton.Text = "Negative";
			this.AdjustImageBrightnessDropDown.Id = "dad56584-20e7-4edc-89ba-5061b2a3ce55";
			this.AdjustImageBrightnessDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.AdjustImageBrightnessDropDown.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.AdjustBrightness)
			});
			this.AdjustImageBrightnessDropDown.Location = new Point(104, 2);
			this.AdjustImageBrightnessDropDown.Name = "AdjustImageBrightnessDropDown";
			this.AdjustImageBrightnessDropDown.Size = new Size(63, 0);
			this.AdjustImageBrightnessDropDown.TabIndex = 1;
			this.AdjustImageBrightnessDropDown.Text = "Adjust Brightness";
			this.AdjustImageContrastDropDown.Id = "70141161-21e5-492a-ab0a-03ee8cc2fb4b";
			this.AdjustImageContrastDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.AdjustImageContrastDropDown.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.AdjustContrast)
			});
			this.AdjustImageContrastDropDown.Location = new Point(104, 2);
			this.AdjustImageContrastDropDown.Name = "AdjustImageContrastDropDown";
			this.AdjustImageContrastDropDown.Size = new Size(53, 0);
			this.AdjustImageContrastDropDown.TabIndex = 4;
			this.AdjustImageContrastDropDown.Text = "Adjust Contrast";
			this.RecolorRibbonGroup.Controls.Add(this.ImageColorAdjustmentGallery);
			this.RecolorRibbonGroup.DialogLauncherButtonVisible = false;
			this.RecolorRibbonGroup.Location = new Point(332, 3);
			this.RecolorRibbonGroup.Name = "RecolorRibbonGroup";
			this.RecolorRibbonGroup.Size = new Size(448, 0);
			this.RecolorRibbonGroup.SmallImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.RecolorSmall)
			});
			this.RecolorRibbonGroup.TabIndex = 2;
			this.RecolorRibbonGroup.Text = "Recolor";
			this.ImageColorAdjustmentGallery.AutoScrollMinSize = new Size(0, 0);
			this.ImageColorAdjustmentGallery.Id = "389fa130-eb62-43eb-9d6e-49c4cf9186a7";
			this.ImageColorAdjustmentGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:Expanded";
			this.ImageColorAdjustmentGallery.InteractionMode = GalleryInteractionMode.SelectionPersistent;
			ListWithEvents<GalleryItemCategory> itemCategories = this.ImageColorAdjustmentGallery.ItemCategories;
			GalleryItemCategory[] itemCategoryArray = new GalleryItemCategory[34];
			itemCategoryArray[0] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[1] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[2] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[3] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[4] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[5] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[6] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[7] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[8] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[9] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[10] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[11] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[12] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[13] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[14] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[15] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[16] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[17] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[18] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[19] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[20] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[21] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[22] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[23] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[24] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[25] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[26] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[27] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[28] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[29] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[30] = new GalleryItemCategory("Light", "Light Colors", false, true, null, null);
			itemCategoryArray[31] = new GalleryItemCategory("Dark", "Dark Colors", false, true, null, null);
			itemCategoryArray[32] = new GalleryItemCategory("Light", "Light", false, true, null, null);
			itemCategoryArray[33] = new GalleryItemCategory("Dark", "Dark", false, true, null, null);
			itemCategories.AddRange(itemCategoryArray);
			this.ImageColorAdjustmentGallery.ItemDrawMode = GalleryItemDrawMode.Image;
			this.ImageColorAdjustmentGallery.ItemHeight = 62;
			this.ImageColorAdjustmentGallery.ItemWidth = 70;
			this.ImageColorAdjustmentGallery.Location = new Point(4, 5);
			this.ImageColorAdjustmentGallery.MaximumItemsInRowCount = 6;
			this.ImageColorAdjustmentGallery.Name = "ImageColorAdjustmentGallery";
			this.ImageColorAdjustmentGallery.Popup.KeepPopupsWithOffsetPlacementWithinPlacementArea = false;
			this.ImageColorAdjustmentGallery.Popup.PlacementMode = PopupPlacementMode.CustomWithOffset;
			this.ImageColorAdjustmentGallery.Popup.RightToLeft = RightToLeft.No;
			this.ImageColorAdjustmentGallery.Popup.Size = new Size(100, 100);
			this.ImageColorAdjustmentGallery.Size = new Size(439, 0);
			this.ImageColorAdjustmentGallery.TabIndex = 5;
			this.ImageColorAdjustmentGallery.Text = "Recolor";
			this.GoogleImagesRibbonTabPage.Controls.Add(this.GoogleImagesSettingsRibbonGroup);
			this.GoogleImagesRibbonTabPage.Controls.Add(this.GoogleImagesRibbonGroup);
			this.GoogleImagesRibbonTabPage.Dock = DockStyle.Fill;
			this.GoogleImagesRibbonTabPage.KeyTip = null;
			this.GoogleImagesRibbonTabPage.Location = new Point(0, 0);
			this.GoogleImagesRibbonTabPage.Name = "GoogleImagesRibbonTabPage";
			this.GoogleImagesRibbonTabPage.Size = new Size(957, 99);
			this.GoogleImagesRibbonTabPage.TabIndex = 0;
			this.GoogleImagesRibbonTabPage.Text = "Google Images";
			this.GoogleImagesSettingsRibbonGroup.Controls.Add(this.GoogleImagesSearchStringTextBox);
			this.GoogleImagesSettingsRibbonGroup.Controls.Add(this.GoogleImageCountNumericUpDown);
			this.GoogleImagesSettingsRibbonGroup.DialogLauncherButtonVisible = false;
			this.GoogleImagesSettingsRibbonGroup.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
			this.GoogleImagesSettingsRibbonGroup.Location = new Point(1, 1);
			this.GoogleImagesSettingsRibbonGroup.Name = "GoogleImagesSettingsRibbonGroup";
			this.GoogleImagesSettingsRibbonGroup.Size = new Size(144, 94);
			this.GoogleImagesSettingsRibbonGroup.TabIndex = 3;
			this.GoogleImagesSettingsRibbonGroup.Text = "Settings";
			this.GoogleImagesSearchStringTextBox.BannerText = "Search for Images";
			this.GoogleImagesSearchStringTextBox.BannerTextStyle = FontStyle.Italic;
			this.GoogleImagesSearchStringTextBox.CommandName = "GoogleImagesSearchString";
			this.GoogleImagesSearchStringTextBox.Id = "44f65d5e-5c6a-40cb-a438-e4b6221605a9";
			this.GoogleImagesSearchStringTextBox.InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBox";
			this.GoogleImagesSearchStringTextBox.InformativenessMinimumLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithImageAndLabel";
			this.GoogleImagesSearchStringTextBox.LabelText = "Search String";
			this.GoogleImagesSearchStringTextBox.Location = new Point(4, 10);
			this.GoogleImagesSearchStringTextBox.Name = "GoogleImagesSearchStringTextBox";
			this.GoogleImagesSearchStringTextBox.Size = new Size(135, 24);
			this.GoogleImagesSearchStringTextBox.TabIndex = 0;
			this.GoogleImagesSearchStringTextBox.TextEditorWidth = 129;
			this.GoogleImagesSettingsRibbonGroup.SetVerticallyDistributed(this.GoogleImagesSearchStringTextBox, true);
			this.GoogleImagesSearchStringTextBox.KeyDown += new KeyEventHandler(this.GoogleImagesSearchStringTextBox_KeyDown);
			this.GoogleImageCountNumericUpDown.BannerTextStyle = FontStyle.Regular;
			this.GoogleImageCountNumericUpDown.CommandName = "GoogleImageCount";
			this.GoogleImageCountNumericUpDown.Id = "57f56f31-f51e-426c-a977-64aed96bf660";
			this.GoogleImageCountNumericUpDown.InformativenessMinimumLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithImageAndLabel";
			this.GoogleImageCountNumericUpDown.LabelAreaWidthTemplate = "Search String";
			this.GoogleImageCountNumericUpDown.LabelText = "Image Count";
			this.GoogleImageCountNumericUpDown.Location = new Point(4, 42);
			NumericUpDown imageCountNumericUpDown = this.GoogleImageCountNumericUpDown;
			int[] maximumBits = new int[4];
			maximumBits[0] = 1000;
			imageCountNumericUpDown.Maximum = new decimal(maximumBits);
			this.GoogleImageCountNumericUpDown.Name = "GoogleImageCountNumericUpDown";
			this.GoogleImageCountNumericUpDown.Size = new Size(135, 24);
			this.GoogleImageCountNumericUpDown.TabIndex = 1;
			this.GoogleImageCountNumericUpDown.TextEditorWidth = 40;
			this.GoogleImagesSettingsRibbonGroup.SetVerticallyDistributed(this.GoogleImageCountNumericUpDown, true);
			this.GoogleImagesRibbonGroup.Controls.Add(this.FetchGoogleImagesButton);
			this.GoogleImagesRibbonGroup.Controls.Add(this.GoogleImagesGallery);
			this.GoogleImagesRibbonGroup.DialogLauncherButtonVisible = false;
			this.GoogleImagesRibbonGroup.Location = new Point(145, 1);
			this.GoogleImagesRibbonGroup.Name = "GoogleImagesRibbonGroup";
			this.GoogleImagesRibbonGroup.Size = new Size(418, 94);
			this.GoogleImagesRibbonGroup.SmallImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.FileSmall)
			});
			this.GoogleImagesRibbonGroup.TabIndex = 1;
			this.GoogleImagesRibbonGroup.Text = "Images";
			this.FetchGoogleImagesButton.CommandName = "FetchGoogleImages";
			this.FetchGoogleImagesButton.Id = "e90549e2-37bc-4dbe-8da8-dff31376a9df";
			this.FetchGoogleImagesButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.FetchGoogleImagesButton.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.FetchImages)
			});
			this.FetchGoogleImagesButton.Location = new Point(4, 2);
			this.FetchGoogleImagesButton.Name = "FetchGoogleImagesButton";
			this.FetchGoogleImagesButton.Size = new Size(42, 72);
			this.FetchGoogleImagesButton.TabIndex = 1;
			this.FetchGoogleImagesButton.Text = "Fetch Images";
			this.GoogleImagesGallery.AutoScrollMinSize = new Size(0, 0);
			this.GoogleImagesGallery.Id = "f77d6674-8522-411f-9013-11f70cea81ef";
			this.GoogleImagesGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:Expanded";
			this.GoogleImagesGallery.ItemDrawMode = GalleryItemDrawMode.Image;
			this.GoogleImagesGallery.ItemHeight = 62;
			this.GoogleImagesGallery.ItemTooltipTextPropertyName = "TooltipText";
			this.GoogleImagesGallery.ItemWidth = 70;
			this.GoogleImagesGallery.Location = new Point(48, 5);
			this.GoogleImagesGallery.MaximumItemsInRowCount = 12;
			this.GoogleImagesGallery.Name = "GoogleImagesGallery";
			this.GoogleImagesGallery.Popup.KeepPopupsWithOffsetPlacementWithinPlacementArea = false;
			this.GoogleImagesGallery.Popup.PlacementMode = PopupPlacementMode.CustomWithOffset;
			this.GoogleImagesGallery.Popup.RightToLeft = RightToLeft.No;
			this.GoogleImagesGallery.Popup.Size = new Size(100, 100);
			this.GoogleImagesGallery.Size = new Size(365, 66);
			this.GoogleImagesGallery.TabIndex = 0;
			this.GoogleImagesGallery.Text = "GoogleImagesGallery";
			this.LocalImagesRibbonTabPage.Controls.Add(this.LocalImagesSettingsRibbonGroup);
			this.LocalImagesRibbonTabPage.Controls.Add(this.LocalImagesRibbonGroup);
			this.LocalImagesRibbonTabPage.Dock = DockStyle.Fill;
			this.LocalImagesRibbonTabPage.KeyTip = null;
			this.LocalImagesRibbonTabPage.Location = new Point(0, 0);
			this.LocalImagesRibbonTabPage.Name = "LocalImagesRibbonTabPage";
			this.LocalImagesRibbonTabPage.Size = new Size(957, 101);
			this.LocalImagesRibbonTabPage.TabIndex = 0;
			this.LocalImagesRibbonTabPage.Text = "Local Images";
			this.LocalImagesSettingsRibbonGroup.Controls.Add(this.ChooseLocalImagesLocationButton);
			this.LocalImagesSettingsRibbonGroup.DialogLauncherButtonVisible = false;
			this.LocalImagesSettingsRibbonGroup.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
			this.LocalImagesSettingsRibbonGroup.Location = new Point(4, 3);
			this.LocalImagesSettingsRibbonGroup.Name = "LocalImagesSettingsRibbonGroup";
			this.LocalImagesSettingsRibbonGroup.Size = new Size(58, 0);
			this.LocalImagesSettingsRibbonGroup.TabIndex = 2;
			this.LocalImagesSettingsRibbonGroup.Text = "Settings";
			this.ChooseLocalImagesLocationButton.CommandName = "LocalImagesLocation";
			this.ChooseLocalImagesLocationButton.Id = "22ad896e-6fc2-4d52-ad0b-cf20df96b297";
			this.ChooseLocalImagesLocationButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.ChooseLocalImagesLocationButton.LargeImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.OpenLarge)
			});
			this.ChooseLocalImagesLocationButton.Location = new Point(6, 2);
			this.ChooseLocalImagesLocationButton.Name = "ChooseLocalImagesLocationButton";
			this.ChooseLocalImagesLocationButton.Size = new Size(45, 0);
			this.ChooseLocalImagesLocationButton.TabIndex = 0;
			this.ChooseLocalImagesLocationButton.Text = "Choose Location";
			this.LocalImagesRibbonGroup.Controls.Add(this.LocalImagesGallery);
			this.LocalImagesRibbonGroup.DialogLauncherButtonVisible = false;
			this.LocalImagesRibbonGroup.Location = new Point(64, 3);
			this.LocalImagesRibbonGroup.Name = "LocalImagesRibbonGroup";
			this.LocalImagesRibbonGroup.Size = new Size(157, 0);
			this.LocalImagesRibbonGroup.SmallImages.Images.AddRange(new ControlImage[]
			{
				new ControlImage("Normal", Resources.FileSmall)
			});
			this.LocalImagesRibbonGroup.TabIndex = 1;
			this.LocalImagesRibbonGroup.Text = "Images";
			this.LocalImagesGallery.AutoScrollMinSize = new Size(0, 0);
			this.LocalImagesGallery.Id = "fd514931-1599-4958-848a-a540fb853f6b";
			this.LocalImagesGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:Expanded";
			this.LocalImagesGallery.ItemDrawMode = GalleryItemDrawMode.Image;
			this.LocalImagesGallery.ItemHeight = 62;
			this.LocalImagesGallery.ItemTooltipTextPropertyName = "TooltipText";
			this.LocalImagesGallery.ItemWidth = 70;
			this.LocalImagesGallery.Location = new Point(4, 5);
			this.LocalImagesGallery.MaximumItemsInRowCount = 12;
			this.LocalImagesGallery.Name = "LocalImagesGallery";
			this.LocalImagesGallery.Popup.KeepPopupsWithOffsetPlacementWithinPlacementArea = false;
			this.LocalImagesGallery.Popup.PlacementMode = PopupPlacementMode.CustomWithOffset;
			this.LocalImagesGallery.Popup.RightToLeft = RightToLeft.No;
			this.LocalImagesGallery.Popup.Size = new Size(100, 100);
			this.LocalImagesGallery.Size = new Size(358, 0);
			this.LocalImagesGallery.TabIndex = 0;
			this.FormFrameSkinner.Form = this;
			this.ImageViewerControl.BackColor = Color.White;
			this.ImageViewerControl.Dock = DockStyle.Fill;
			this.ImageViewerControl.Location = new Point(0, 158);
			this.ImageViewerControl.Name = "ImageViewerControl";
			this.ImageViewerControl.Size = new Size(957, 330);
			this.ImageViewerControl.TabIndex = 1;
			this.BottomPane.Dock = DockStyle.Bottom;
			this.BottomPane.Location = new Point(0, 488);
			this.BottomPane.Name = "BottomPane";
			this.BottomPane.Size = new Size(957, 70);
			this.BottomPane.TabIndex = 3;
			base.AutoScaleDimensions = new SizeF(6f, 13f);
			base.AutoScaleMode = AutoScaleMode.Font;
			base.ClientSize = new Size(957, 558);
			base.Controls.Add(this.ImageViewerControl);
			base.Controls.Add(this.BottomPane);
			base.Controls.Add(this.Ribbon);
			base.Name = "MainForm";
			base.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "Elegant Image Viewer Sample";
			this.Ribbon.EndInit();
			this.ImageAdjectmentsRibbonTabPage.EndInit();
			this.ImageAdjectmentsRibbonTabPage.ResumeLayout(false);
			this.ImageAdjectmentsRibbonTabPage.PerformLayout();
			this.FileRibbonGroup.EndInit();
			this.FileRibbonGroup.ResumeLayout(false);
			this.FileRibbonGroup.PerformLayout();
			this.ImageAdjustmentsRibbonGroup.EndInit();
			this.ImageAdjustmentsRibbonGroup.ResumeLayout(false);
			this.ImageAdjustmentsRibbonGroup.PerformLayout();
			this.RecolorRibbonGroup.EndInit();
			this.RecolorRibbonGroup.ResumeLayout(false);
			this.RecolorRibbonGroup.PerformLayout();
			this.ImageColorAdjustmentGallery.Popup.EndInit();
			this.ImageColorAdjustmentGallery.EndInit();
			this.GoogleImagesRibbonTabPage.EndInit();
			this.GoogleImagesRibbonTabPage.ResumeLayout(false);
			this.GoogleImagesRibbonTabPage.PerformLayout();
			this.GoogleImagesSettingsRibbonGroup.EndInit();
			this.GoogleImagesSettingsRibbonGroup.ResumeLayout(false);
			this.GoogleImagesSettingsRibbonGroup.PerformLayout();
			this.GoogleImageCountNumericUpDown.EndInit();
			this.GoogleImagesRibbonGroup.EndInit();
			this.GoogleImagesRibbonGroup.ResumeLayout(false);
			this.GoogleImagesRibbonGroup.PerformLayout();
			this.GoogleImagesGallery.Popup.EndInit();
			this.GoogleImagesGallery.EndInit();
			this.LocalImagesRibbonTabPage.EndInit();
			this.LocalImagesRibbonTabPage.ResumeLayout(false);
			this.LocalImagesRibbonTabPage.PerformLayout();
			this.LocalImagesSettingsRibbonGroup.EndInit();
			this.LocalImagesSettingsRibbonGroup.ResumeLayout(false);
			this.LocalImagesSettingsRibbonGroup.PerformLayout();
			this.LocalImagesRibbonGroup.EndInit();
			this.LocalImagesRibbonGroup.ResumeLayout(false);
			this.LocalImagesRibbonGroup.PerformLayout();
			this.LocalImagesGallery.Popup.EndInit();
			this.LocalImagesGallery.EndInit();
			base.ResumeLayout(false);
		}

		/// <summary>
		/// InitializeComponent must run first because the popups and handlers below refer to the
		/// controls it creates.
		/// </summary>
		public MainForm()
		{
			this.InitializeComponent();
			this.AdjustImageBrightnessDropDown.Popup = new AdjustBrightnessPopup();
			this.AdjustImageContrastDropDown.Popup = new AdjustContrastPopup();
			ApplicationCommands.LocalImagesLocation.Executed += new CommandExecutedEventHandler(this.LocalImagesLocation_Executed);
			ApplicationCommands.MakeImageCopy.Executed += new CommandExecutedEventHandler(this.MakeImageCopy_Executed);
			ApplicationCommands.SlideShow.DataChanged += new CommandDataEventHandler(this.SlideShow_DataChanged);
			// The current image is read once here and the download handler attached, since
			// CurrentImage_DataChanged only covers later changes.
			WebImage currentImage = Program.CurrentImage;
			this.UpdateImageContextualTabGroupVisibility(currentImage);
			if (currentImage != null)
			{
				currentImage.ImageDownloadComplete += new EventHandler(this.CurrentImage_ImageDownloadComplete);
			}
			ApplicationCommands.CurrentImage.DataChanged += new CommandDataEventHandler(this.CurrentImage_DataChanged);
			base.SetStyle(ControlStyles.ResizeRedraw, true);
		}

		private void CurrentImage_DataChanged(object sender, CommandDataEventArgs e)
		{
			WebImage currentImage = Program.CurrentImage;
			if (currentImage != null)
			{
				currentImage.ImageDownloadComplete += new EventHandler(this.CurrentImage_ImageDownloadComplete);
			}
			this.UpdateImageContextualTabGroupVisibility(currentImage);
		}

		private void UpdateImageContextualTabGroupVisibility(WebImage currentImage)
		{
			// Stays hidden when there is no current image or its Image is still null, for example
			// while it downloads.
			this.ImageContextualTabGroup.Visible = (currentImage != null && Program.CurrentImage.Image != null);
			// Moves the selection to Local Images so the ribbon is not left on a tab page whose
			// group was just hidden.
			if (!this.ImageContextualTabGroup.Visible && this.Ribbon.CurrentTabPage == this.ImageAdjectmentsRibbonTabPage)
			{
				this.Ribbon.CurrentTabPage = this.LocalImagesRibbonTabPage;
			}
		}

		private void InvokeUpdateImageContextualTabGroupVisibility(WebImage currentImage)
		{
			try
			{
				// Invoke blocks until the UI thread runs the update. It throws
				// InvalidOperationException when the form has no window handle, and that is
				// swallowed so an event after close does nothing.
				base.Invoke(new UpdateImageContextualTabGroupVisibilityDelegate(this.UpdateImageContextualTabGroupVisibility), new object[]
				{
					currentImage
				});
			}
			catch (InvalidOperationException)
			{
			}
		}

		private void CurrentImage_ImageDownloadComplete(object sender, EventArgs e)
		{
			// Uses the current image rather than the sender, because the current image may have
			// changed while the download ran.
			WebImage currentImage = Program.CurrentImage;
			WebImage downloadedImage = sender as WebImage;
			if (downloadedImage != null)
			{
				// The handler is one-shot: it detaches from the image that raised it, and
				// CurrentImage_DataChanged attaches it again for each new current image.
				downloadedImage.ImageDownloadComplete -= new EventHandler(this.CurrentImage_ImageDownloadComplete);
			}
			this.InvokeUpdateImageContextualTabGroupVisibility(currentImage);
		}

		private void SlideShow_DataChanged(object sender, CommandDataEventArgs e)
		{
			// Data holds a bool, where true means a slide show is running, so both galleries are
			// disabled while it plays.
			bool galleriesEnabled = !(bool)ApplicationCommands.SlideShow.Data;
			this.LocalImagesGallery.Enabled = galleriesEnabled;
			this.GoogleImagesGallery.Enabled = galleriesEnabled;
		}

		protected override void OnHandleCreated(EventArgs e)
		{
			base.OnHandleCreated(e);
			if (!Control.IsInDesignMode)
			{
				// Padding is a struct, so a copy is changed and then assigned back. Glass extends
				// up from the bottom edge by the bottom pane's height.
				Padding glassMargins = this.FormFrameSkinner.GlassMargins;
				glassMargins.Bottom = this.BottomPane.Height;
				this.FormFrameSkinner.GlassMargins = glassMargins;
			}
		}

		private void MakeImageCopy_Executed(object sender, CommandExecutedEventArgs e)
		{
			SaveFileDialog saveFileDialog = new SaveFileDialog();
			saveFileDialog.Filter = "PNG Images (*.png)|*.png|JPEG Images (*.jpg,*.jpeg)|*.jpg;*.jpeg|GIF Images (*.gif)|*.gif|Windows Bitmaps (*.bmp)|*.bmp";
			WebImage currentImage = Program.CurrentImage;
			saveFileDialog.FileName = WebImage.GetFileNameFromWebUrl(currentImage.ImageUrl);
			if (saveFileDialog.ShowDialog(this) != DialogResult.OK)
			{
				return;
			}
			string fileName = saveFileDialog.FileName;
			Image image = currentImage.Image;
			if (image == null)
			{
				return;
			}
			// Locking the Image object keeps this save from overlapping other code that locks the
			// same image.
			lock (image)
			{
				ImageFormat imageFormat = ImageFormat.Png;
				int filterIndex = saveFileDialog.FilterIndex;
				// FilterIndex is 1-based. Picking JPEG gives 2, so the format is Jpeg, and
				// "photo.png" becomes "photo.Jpeg" because the extension comes from the format's
				// ToString. An index of 0 or less falls back to deriving the format from the file
				// name.
				if (filterIndex > 0)
				{
					switch (filterIndex)
					{
					case 1:
						imageFormat = ImageFormat.Png;
						break;
					case 2:
						imageFormat = ImageFormat.Jpeg;
						break;
					case 3:
						imageFormat = ImageFormat.Gif;
						break;
					case 4:
						imageFormat = ImageFormat.Bmp;
						break;
					}
					fileName = Path.ChangeExtension(fileName, "." + imageFormat);
				}
				else
				{
					imageFormat = WebImage.GetImageFormat(fileName);
				}
				image.Save(fileName, imageFormat);
			}
		}

		private void LocalImagesLocation_Executed(object sender, CommandExecutedEventArgs e)
		{
			FolderBrowserDialog folderBrowserDialog = new FolderBrowserDialog();
			// The dialog opens at the stored location, and Data changes only on OK, so Cancel
			// keeps the old folder.
			folderBrowserDialog.SelectedPath = (ApplicationCommands.LocalImagesLocation.Data as string);
			if (folderBrowserDialog.ShowDialog(this) == DialogResult.OK)
			{
				ApplicationCommands.LocalImagesLocation.Data = folderBrowserDialog.SelectedPath;
			}
		}

		private void GoogleImagesSearchStringTextBox_KeyDown(object sender, KeyEventArgs e)
		{
			// Enter runs the fetch command directly, without the user having to click the button.
			if (e.KeyCode == Keys.Return)
			{
				ApplicationCommands.FetchGoogleImages.Execute();
			}
		}

		public bool GlassEnabled
		{
			get
			{
				return this.FormFrameSkinner.GlassEnabled;
			}
		}

		/// <summary>
		/// Handlers are attached straight to the skinner's event, so subscribers receive its
		/// sender.
		/// </summary>
		public event EventHandler GlassEnabledChanged
		{
			add
			{
				this.FormFrameSkinner.GlassEnabledChanged += value;
			}
			remove
			{
				this.FormFrameSkinner.GlassEnabledChanged -= value;
			}
		}

		/// <summary>
		/// Reports the size of the area the viewer control uses to show the current image.
		/// </summary>
		public Size CurrentImageDisplayDectangle
		{
			get
			{
				return this.ImageViewerControl.CurrentImageDisplayRectangleSize;
			}
		}
	}
}
