/*
 * Configures ribbon galleries and buttons for picture adjustment and picture styles, including
 * their popup items, images, tooltips and layout groups.
 */
namespace Elegant.Ui.Samples.RibbonUISample 
{
	using System;
	using System.Drawing;
	using System.Windows.Forms;
	
	public partial class MainForm : System.Windows.Forms.Form
	{
		/// <summary>
		/// Only sets properties on existing fields, so every control it touches must already be
		/// constructed before this runs.
		/// </summary>
		private void InitializeComponentPart2()
		{
// 
// BrightnessGallery
// 
this.BrightnessGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
			this.PictureCorrectionsOptionsOfBrightnessButton});
this.BrightnessGallery.Popup.PlacementMode = ((Elegant.Ui.PopupPlacementMode)(3));
this.BrightnessGallery.Popup.Size = new System.Drawing.Size(100, 100);
this.BrightnessGallery.PopupResizeMode = ((Elegant.Ui.GalleryPopupResizeMode)(2));
this.BrightnessGallery.ScreenTip.Caption = "Brightness";
this.BrightnessGallery.ScreenTip.Text = "Increase or decrease the brightness of the picture.";
this.BrightnessGallery.Size = new System.Drawing.Size(66, 0);
this.BrightnessGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Brightness_Small)});
this.BrightnessGallery.TabIndex = 0;
this.BrightnessGallery.Text = "Brightness";
// 
// PictureCorrectionsOptionsOfBrightnessButton
// 
this.PictureCorrectionsOptionsOfBrightnessButton.CommandName = "PictureCorrectionsOptions";
this.PictureCorrectionsOptionsOfBrightnessButton.Id = "5b209d9d-1447-4c7c-8771-8da3b538ac82";
this.PictureCorrectionsOptionsOfBrightnessButton.KeyTip = "C";
this.PictureCorrectionsOptionsOfBrightnessButton.Location = new System.Drawing.Point(0, 0);
this.PictureCorrectionsOptionsOfBrightnessButton.Name = "PictureCorrectionsOptionsOfBrightnessButton";
this.PictureCorrectionsOptionsOfBrightnessButton.Size = new System.Drawing.Size(0, 23);
this.PictureCorrectionsOptionsOfBrightnessButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureCorrectionsOptions)});
this.PictureCorrectionsOptionsOfBrightnessButton.TabIndex = 3;
this.PictureCorrectionsOptionsOfBrightnessButton.Text = "Picture &Corrections Options...";
// 
// ContrastGallery
// 
this.ContrastGallery.CommandName = "Contrast";
SampleRibbon.SetGalleryItemHeightMeasurementMode(this.ContrastGallery, ((Elegant.Ui.GalleryItemHeightMeasurementMode)(3)));
this.ContrastGallery.Id = "53f2aaf4-4d13-4950-af22-19207218f132";
this.ContrastGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
this.ContrastGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
this.ContrastGallery.ItemContentPadding = new System.Windows.Forms.Padding(0);
this.ContrastGallery.ItemHeight = 40;
this.ContrastGallery.Items.AddRange(new object[] {
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Add40PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Add30PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Add20PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Add10PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NullPercentNormalContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Minus10PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Minus20PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Minus30PercentContrast_Large, null, null, null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Minus40PercentContrast_Large, null, null, null)});
this.ContrastGallery.ItemWidth = 40;
this.ContrastGallery.KeyTip = "N";
PictureToolsAdjustGroup.SetLayoutGroupName(this.ContrastGallery, "Adjust1");
this.ContrastGallery.Location = new System.Drawing.Point(72, 2);
this.ContrastGallery.Name = "ContrastGallery";
this.ContrastGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
			this.PictureCorrectionsOptionsOfContrastButton});
this.ContrastGallery.Popup.PlacementMode = ((Elegant.Ui.PopupPlacementMode)(3));
this.ContrastGallery.Popup.Size = new System.Drawing.Size(100, 100);
this.ContrastGallery.PopupResizeMode = ((Elegant.Ui.GalleryPopupResizeMode)(2));
this.ContrastGallery.ScreenTip.Caption = "Contrast";
this.ContrastGallery.ScreenTip.Text = "Increase or decrease the contrast of the picture.";
this.ContrastGallery.Size = new System.Drawing.Size(56, 0);
this.ContrastGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Contrast_Small)});
this.ContrastGallery.TabIndex = 1;
this.ContrastGallery.Text = "Contrast";
// 
// PictureCorrectionsOptionsOfContrastButton
// 
this.PictureCorrectionsOptionsOfContrastButton.CommandName = "PictureCorrectionsOptions";
this.PictureCorrectionsOptionsOfContrastButton.Id = "821268ea-bbde-4d4d-9476-2335738950d8";
this.PictureCorrectionsOptionsOfContrastButton.KeyTip = "C";
this.PictureCorrectionsOptionsOfContrastButton.Location = new System.Drawing.Point(0, 0);
this.PictureCorrectionsOptionsOfContrastButton.Name = "PictureCorrectionsOptionsOfContrastButton";
this.PictureCorrectionsOptionsOfContrastButton.Size = new System.Drawing.Size(0, 23);
this.PictureCorrectionsOptionsOfContrastButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureCorrectionsOptions)});
this.PictureCorrectionsOptionsOfContrastButton.TabIndex = 3;
this.PictureCorrectionsOptionsOfContrastButton.Text = "Picture &Corrections Options...";
// 
// RecolorGallery
// 
this.RecolorGallery.CommandName = "Recolor";
SampleRibbon.SetGalleryItemHeightMeasurementMode(this.RecolorGallery, ((Elegant.Ui.GalleryItemHeightMeasurementMode)(3)));
this.RecolorGallery.Id = "8c6e22e8-148a-4646-ae31-b6fcbab7c1a4";
this.RecolorGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
this.RecolorGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
			new Elegant.Ui.GalleryItemCategory("No Recolor", "No Recolor", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Color Modes", "Color Modes", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Dark Variations", "Dark Variations", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Light Variations", "Light Variations", false, true, null)});
this.RecolorGallery.ItemHeight = 46;
this.RecolorGallery.Items.AddRange(new object[] {
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoRecolor_Large, null, "No Recolor", "No Recolor"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Grayscale_Large, null, "Grayscale", "Color Modes"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Sepia_Large, null, "Sepia", "Color Modes"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Washout_Large, null, "Washout", "Color Modes"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlackAndWhite_Large, null, "Black And White", "Color Modes"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TextColor2Dark_Large, null, "Text color 2 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor1Dark_Large, null, "Accent color 1 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor2Dark_Large, null, "Accent color 2 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor3Dark_Large, null, "Accent color 3 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor4Dark_Large, null, "Accent color 4 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor5Dark_Large, null, "Accent color 5 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor6Dark_Large, null, "Accent color 6 Dark", "Dark Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BackgroundColor2Light_Large, null, "Background color 2 Light", "Light Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor1Light_Large, null, "Accent color 1 Light", "Light Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor2Light_Large, null, "Accent color 2 Light", "Light Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor3Light_Large, null, "Accent color 3 Light", "Light Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor4Light_Large, null, "Accent color 4 Light", "Light Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor5Light_Large, null, "Accent color 5 Light", "Light Variations"),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor6Light_Large, null, "Accent color 6 Light", "Light Variations")});
this.RecolorGallery.ItemWidth = 46;
this.RecolorGallery.KeyTip = "E";
PictureToolsAdjustGroup.SetLayoutGroupName(this.RecolorGallery, "Adjust1");
this.RecolorGallery.Location = new System.Drawing.Point(130, 2);
this.RecolorGallery.Name = "RecolorGallery";
this.RecolorGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
			this.MoreVariationsButton,
			this.SetTransparentColorButton});
this.RecolorGallery.Popup.PlacementMode = ((Elegant.Ui.PopupPlacementMode)(3));
this.RecolorGallery.Popup.Size = new System.Drawing.Size(100, 100);
this.RecolorGallery.PopupMinimumItemsInRowCount = 7;
this.RecolorGallery.PopupResizeMode = ((Elegant.Ui.GalleryPopupResizeMode)(2));
this.RecolorGallery.ScreenTip.Caption = "Recolor";
this.RecolorGallery.ScreenTip.Text = "Recolor the picture to give it a stylized effect, such as grayscale or sepia tone.";
this.RecolorGallery.Size = new System.Drawing.Size(54, 0);
this.RecolorGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Recolor_Small)});
this.RecolorGallery.TabIndex = 2;
this.RecolorGallery.Text = "Recolor";
// 
// MoreVariationsButton
// 
this.MoreVariationsButton.CommandName = "MoreVariations";
this.MoreVariationsButton.Id = "9ec4f45f-4ae0-470c-947d-7dfc9fb5004c";
this.MoreVariationsButton.KeyTip = "M";
this.MoreVariationsButton.Location = new System.Drawing.Point(0, 0);
this.MoreVariationsButton.Name = "MoreVariationsButton";
this.MoreVariationsButton.Size = new System.Drawing.Size(0, 23);
this.MoreVariationsButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MoreVariations_Small)});
this.MoreVariationsButton.TabIndex = 3;
this.MoreVariationsButton.Text = "&More Variations";
// 
// SetTransparentColorButton
// 
this.SetTransparentColorButton.CommandName = "SetTransparentColor";
this.SetTransparentColorButton.Id = "f402a365-d97f-404a-af04-28bac40a75e8";
this.SetTransparentColorButton.KeyTip = "S";
this.SetTransparentColorButton.Location = new System.Drawing.Point(0, 23);
this.SetTransparentColorButton.Name = "SetTransparentColorButton";
this.SetTransparentColorButton.Size = new System.Drawing.Size(0, 23);
this.SetTransparentColorButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SetTransparentColor_Small)});
this.SetTransparentColorButton.TabIndex = 4;
this.SetTransparentColorButton.Text = "&Set Transparent Color";
// 
// CompressPicturesButton
// 
this.CompressPicturesButton.CommandName = "CompressPictures";
this.CompressPicturesButton.Id = "cf3a9cff-21f3-4333-84d3-88b30dbe0181";
this.CompressPicturesButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
this.CompressPicturesButton.KeyTip = "M";
PictureToolsAdjustGroup.SetLayoutGroupName(this.CompressPicturesButton, "Adjust2");
this.CompressPicturesButton.Location = new System.Drawing.Point(186, 2);
this.CompressPicturesButton.Name = "CompressPicturesButton";
this.CompressPicturesButton.ScreenTip.Caption = "Compress Pictures";
this.CompressPicturesButton.ScreenTip.Text = "Compress pictures in the document to reduce its size.";
this.CompressPicturesButton.Size = new System.Drawing.Size(96, 0);
this.CompressPicturesButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CompressPictures_Small)});
this.CompressPicturesButton.TabIndex = 3;
this.CompressPicturesButton.Text = "Compress Pictures";
// 
// ChangePictureButton
// 
this.ChangePictureButton.CommandName = "ChangePicture";
this.ChangePictureButton.Id = "12365f58-bd31-4cca-b737-723c7caa4b12";
this.ChangePictureButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
this.ChangePictureButton.KeyTip = "J";
PictureToolsAdjustGroup.SetLayoutGroupName(this.ChangePictureButton, "Adjust2");
this.ChangePictureButton.Location = new System.Drawing.Point(284, 2);
this.ChangePictureButton.Name = "ChangePictureButton";
this.ChangePictureButton.ScreenTip.Caption = "Change Picture";
this.ChangePictureButton.ScreenTip.Text = "Change to a different picture, preserving the formatting and size of the current pic" +
    "ture.";
this.ChangePictureButton.Size = new System.Drawing.Size(82, 0);
this.ChangePictureButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ChangePicture_Small)});
this.ChangePictureButton.TabIndex = 4;
this.ChangePictureButton.Text = "Change Picture";
// 
// ResetPictureButton
// 
this.ResetPictureButton.CommandName = "ResetPicture";
this.ResetPictureButton.Id = "9cdc7b5d-fca1-4e67-b8fd-ba8ac8bca5e7";
this.ResetPictureButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
this.ResetPictureButton.KeyTip = "Q";
PictureToolsAdjustGroup.SetLayoutGroupName(this.ResetPictureButton, "Adjust2");
this.ResetPictureButton.Location = new System.Drawing.Point(368, 2);
this.ResetPictureButton.Name = "ResetPictureButton";
this.ResetPictureButton.ScreenTip.Caption = "Reset Picture";
this.ResetPictureButton.ScreenTip.Text = "Discard all of the formatting changes you made to this picture.";
this.ResetPictureButton.Size = new System.Drawing.Size(73, 0);
this.ResetPictureButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ResetPicture_Small)});
this.ResetPictureButton.TabIndex = 5;
this.ResetPictureButton.Text = "Reset Picture";
// 
// PictureToolsPictureStylesGroup
// 
this.PictureToolsPictureStylesGroup.Controls.Add(this.PictureToolsQuickStylesGallery);
this.PictureToolsPictureStylesGroup.Controls.Add(this.PictureShapeGallery);
this.PictureToolsPictureStylesGroup.Controls.Add(this.PictureBorderSplitButton);
this.PictureToolsPictureStylesGroup.Controls.Add(this.PictureEffectsDropDown);
this.PictureToolsPictureStylesGroup.DialogLauncherButtonKeyTip = "O";
this.PictureToolsPictureStylesGroup.DialogLauncherButtonScreenTip.Caption = "Format Shape";
this.PictureToolsPictureStylesGroup.DialogLauncherButtonScreenTip.Image = Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureStylesLauncherButtonScreenTip_Large;
this.PictureToolsPictureStylesGroup.DialogLauncherButtonScreenTip.Text = "Show the Format Shape dialog box.";
this.PictureToolsPictureStylesGroup.Id = "c6ba3277-657e-4bc9-90ac-2086517a22f3";
this.PictureToolsPictureStylesGroup.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
this.PictureToolsPictureStylesGroup.Location = new System.Drawing.Point(211, 3);
this.PictureToolsPictureStylesGroup.Name = "PictureToolsPictureStylesGroup";
this.PictureToolsPictureStylesGroup.ScreenTip.Text = "Picture Styles";
this.PictureToolsPictureStylesGroup.Size = new System.Drawing.Size(156, 0);
this.PictureToolsPictureStylesGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureStylesGallery_Small)});
this.PictureToolsPictureStylesGroup.TabIndex = 1;
this.PictureToolsPictureStylesGroup.Text = "Picture Styles";
// 
// PictureToolsQuickStylesGallery
// 
this.PictureToolsQuickStylesGallery.CommandName = "QuickStyles";
this.PictureToolsQuickStylesGallery.Id = "88755a28-fd08-4c81-a3a8-9edcfb2c0f1c";
this.PictureToolsQuickStylesGallery.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
this.PictureToolsQuickStylesGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
this.PictureToolsQuickStylesGallery.ItemHeight = 56;
this.PictureToolsQuickStylesGallery.Items.AddRange(new object[] {
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SimpleFrameWhite_Large, null, "Simple Frame, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BeveledMatteWhite_Large, null, "Beveled Matte, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MetalFrame_Large, null, "Metal Frame", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DropShadowRectangle_Large, null, "Drop Shadow Rectangle", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReflectedRoundedRectangle_Large, null, "Reflected Rounded Rectangle", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SoftEdgeRectangle_Large, null, "Soft Edge Rectangle", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DoubleFrameBlack_Large, null, "Double Frame, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ThickMatteBlack_Large, null, "Thick Matte, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SimpleFrameBlack_Large, null, "Simple Frame, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BeveledOvalBlack_Large, null, "Beveled Oval, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CompoundFrameBlack_Large, null, "Compound Frame, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ModerateFrameBlack_Large, null, "Moderate Frame, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CenterShadowRectangle_Large, null, "Center Shadow Rectangle", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RoundedDiagonalCornerWhite_Large, null, "Rounded Diagonal Corner, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SnipDiagonalCornerWhite_Large, null, "Snip Diagonal Corner, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ModerateFrameWhite_Large, null, "Moderate Frame, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RotateWhite_Large, null, "Rotated, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PerspectiveShadowWhite_Large, null, "Perspective Shadow, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RelaxedPerspectiveWhite_Large, null, "Relaxed Perspective, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SoftEdgeOval_Large, null, "Soft Edge Oval", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BevelRectangle_Large, null, "Bevel Rectangle", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BevelPerspective_Large, null, "Bevel Perspective", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReflectedPerspectiveWhite_Large, null, "Reflected Perspective Right", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BevelPerspectiveLeftWhite_Large, null, "Bevel Perspective Left, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReflectedBevelBlack_Large, null, "Reflected Bevel, Black", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ReflectedBevelWhite_Large, null, "Reflected Bevel, White", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MetalRoundedRectangle_Large, null, "Metal Rounded Rectangle", null),
			new Elegant.Ui.GalleryItem(Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MetalOval_Large, null, "Metal Oval", null)});
this.PictureToolsQuickStylesGallery.ItemWidth = 64;
this.PictureToolsQuickStylesGallery.KeyTip = "K";
this.PictureToolsQuickStylesGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureToolsQuickStyles_Large)});
this.PictureToolsQuickStylesGallery.Location = new System.Drawing.Point(4, 5);
this.PictureToolsQuickStylesGallery.MaximumItemsInRowCount = 5;
this.PictureToolsQuickStylesGallery.Name = "PictureToolsQuickStylesGallery";
this.PictureToolsQuickStylesGallery.Popup.PlacementMode = ((Elegant.Ui.PopupPlacementMode)(3));
this.PictureToolsQuickStylesGallery.Popup.Size = new System.Drawing.Size(100, 100);
this.PictureToolsQuickStylesGallery.PopupMinimumItemsInRowCount = 5;
this.PictureToolsQuickStylesGallery.ScreenTip.Caption = "Picture Quick Styles";
this.PictureToolsQuickStylesGallery.ScreenTip.Text = "Choose an overall visual style for the picture.";
this.PictureToolsQuickStylesGallery.Size = new System.Drawing.Size(339, 0);
this.PictureToolsQuickStylesGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", Elegant.Ui.Samples.RibbonUISample.Properties.Resources.QuickStyles_Small)});
this.PictureToolsQuickStylesGallery.TabIndex = 0;
this.PictureToolsQuickStylesGallery.Text = "Quick Styles";
// 
// PictureShapeGallery
// 
this.PictureShapeGallery.CommandName = "PictureShape";
SampleRibbon.SetGalleryItemHeightMeasurementMode(this.PictureShapeGallery, ((Elegant.Ui.GalleryItemHeightMeasurementMode)(0)));
this.PictureShapeGallery.Id = "9d94edcc-6918-4f14-b51b-74eca7e8b485";
this.PictureShapeGallery.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownSmallImageWithText";
this.PictureShapeGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
			new Elegant.Ui.GalleryItemCategory("Recently Used Shapes", "Recently Used Shapes", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Lines", "Lines", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Basic Shapes", "Basic Shapes", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Block Arrows", "Block Arrows", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Flowchart", "Flowchart", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Callouts", "Callouts", false, true, null),
			new Elegant.Ui.GalleryItemCategory("Stars and Banners", "Stars and Banners", false, true, null)});
this.PictureShapeGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
this.PictureShapeGallery.ItemContentPadding = new System.Windows.Forms.Padding(2);
this.PictureShapeGallery.ItemHeight = 22;
		}
	}
}
