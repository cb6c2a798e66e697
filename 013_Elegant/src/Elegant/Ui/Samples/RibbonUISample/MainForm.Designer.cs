#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Samples.RibbonUISample.Properties;

#endregion


namespace Elegant.Ui.Samples.RibbonUISample
{
    partial class MainForm
    {
        #region Methods

        private void InitializeComponentPart4()
        {
            // Sample Ribbon.
            this.SampleRibbon.SuspendLayout();
            this.SampleRibbon.ContextualTabGroups.SuspendLayout();


        // GlowGallery.
        this.GlowGallery.Items.AddRange(new Object[] { new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoGlow_Large, null, "No Glow", "No Glow"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor1_5PtGlow_Large, null, "Accent color 1, 5 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor2_5PtGlow_Large, null, "Accent color 2, 5 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor3_5PtGlow_Large, null, "Accent color 3, 5 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor4_5PtGlow_Large, null, "Accent color 4, 5 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor5_5PtGlow_Large, null, "Accent color 5, 5 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor6_5PtGlow_Large, null, "Accent color 6, 5 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor1_8PtGlow_Large, null, "Accent color 1, 8 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor2_8PtGlow_Large, null, "Accent color 2, 8 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor3_8PtGlow_Large, null, "Accent color 3, 8 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor4_8PtGlow_Large, null, "Accent color 4, 8 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor5_8PtGlow_Large, null, "Accent color 5, 8 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor6_8PtGlow_Large, null, "Accent color 6, 8 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor1_11PtGlow_Large, null, "Accent color 1, 11 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor2_11PtGlow_Large, null, "Accent color 2, 11 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor3_11PtGlow_Large, null, "Accent color 3, 11 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor4_11PtGlow_Large, null, "Accent color 4, 11 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor5_11PtGlow_Large, null, "Accent color 5, 11 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor6_11PtGlow_Large, null, "Accent color 6, 11 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor1_18PtGlow_Large, null, "Accent color 1, 18 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor2_18PtGlow_Large, null, "Accent color 2, 18 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor3_18PtGlow_Large, null, "Accent color 3, 18 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor4_18PtGlow_Large, null, "Accent color 4, 18 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor5_18PtGlow_Large, null, "Accent color 5, 18 pt glow", "Glow Variations"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.AccentColor6_18PtGlow_Large, null, "Accent color 6, 18 pt glow", "Glow Variations") });
        this.GlowGallery.ItemWidth = 58;
        this.GlowGallery.KeyTip = "G";
        this.GlowGallery.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Glow_Large) });
        this.GlowGallery.Location = new System.Drawing.Point(2, 109);
        this.GlowGallery.Margin = new System.Windows.Forms.Padding(0);
        this.GlowGallery.Name = "GlowGallery";
        this.GlowGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] { this.MoreGlowColorsButton });
        this.GlowGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Right;
        this.GlowGallery.Popup.Size = new System.Drawing.Size(100, 100);
        this.GlowGallery.PopupMinimumItemsInRowCount = 6;
        this.GlowGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
        this.GlowGallery.Size = new System.Drawing.Size(149, 34);
        this.GlowGallery.TabIndex = 7;
        this.GlowGallery.Text = "&Glow";

            // GlowGallery, MoreGlowColorsButton.
            this.MoreGlowColorsButton.CommandName = "MoreGlowColors";
            this.MoreGlowColorsButton.Id = "ff202bd1-7923-4a95-978a-e37dce11604b";
            this.MoreGlowColorsButton.KeyTip = "M";
            this.MoreGlowColorsButton.Location = new System.Drawing.Point(0, 0);
            this.MoreGlowColorsButton.Name = "MoreGlowColorsButton";
            this.MoreGlowColorsButton.Size = new System.Drawing.Size(0, 23);
            this.MoreGlowColorsButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MoreVariations_Small) });
            this.MoreGlowColorsButton.TabIndex = 3;
            this.MoreGlowColorsButton.Text = "&More Glow Colors";

        // SoftEdgesGallery.
        this.SoftEdgesGallery.CommandName = "SoftEdges";
        this.SoftEdgesGallery.Id = "93e1537b-24e4-46a1-adb9-8ca8e0649303";
        this.SoftEdgesGallery.ItemHeight = 58;
        this.SoftEdgesGallery.Items.AddRange(new Object[] { new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoSoftEdges_Large, null, null, null), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._1Point_Large, null, null, null), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._2_5Point_Large, null, null, null), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._5Point_Large, null, null, null), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._10Point_Large, null, null, null), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._25Point_Large, null, null, null), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._50Point_Large, null, null, null) });
        this.SoftEdgesGallery.ItemWidth = 58;
        this.SoftEdgesGallery.KeyTip = "E";
        this.SoftEdgesGallery.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SoftEdges_Large) });
        this.SoftEdgesGallery.Location = new System.Drawing.Point(2, 143);
        this.SoftEdgesGallery.Margin = new System.Windows.Forms.Padding(0);
        this.SoftEdgesGallery.Name = "SoftEdgesGallery";
        this.SoftEdgesGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Right;
        this.SoftEdgesGallery.Popup.Size = new System.Drawing.Size(100, 100);
        this.SoftEdgesGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
        this.SoftEdgesGallery.Size = new System.Drawing.Size(149, 34);
        this.SoftEdgesGallery.TabIndex = 8;
        this.SoftEdgesGallery.Text = "Soft &Edges";

        // BevelGallery.
        this.BevelGallery.CommandName = "Bevel";
        this.BevelGallery.Id = "e7ba5918-6bb5-43ca-9147-bec46e72c395";
        this.BevelGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] { new Elegant.Ui.GalleryItemCategory("No Bevel", "No Bevel", false, true, null), new Elegant.Ui.GalleryItemCategory("Bevel", "Bevel", false, true, null) });
        this.BevelGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
        this.BevelGallery.ItemHeight = 58;
        this.BevelGallery.Items.AddRange(new Object[] { new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoBevel_Large, null, "None", "No Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BevelCircle_Large, null, "Circle", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RelaxedInsert_Large, null, "Relaxed Inset", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Cross_Large, null, "Cross", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CoolSlant_Large, null, "Cool Slant", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Angle_Large, null, "Angle", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SoftRound_Large, null, "Soft Round", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Convex_Large, null, "Convex", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Slope_Large, null, "Slope", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Divot_Large, null, "Divot", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Riblet_Large, null, "Riblet", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.HardEdge_Large, null, "Hard Edge", "Bevel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ArtDeco_Large, null, "Art Deco", "Bevel") });
        this.BevelGallery.ItemWidth = 58;
        this.BevelGallery.KeyTip = "B";
        this.BevelGallery.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset_Large) });
        this.BevelGallery.Location = new System.Drawing.Point(2, 177);
        this.BevelGallery.Margin = new System.Windows.Forms.Padding(0);
        this.BevelGallery.Name = "BevelGallery";
        this.BevelGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] { this.ThreeDOptionsOfBevelButton });
        this.BevelGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Right;
        this.BevelGallery.Popup.Size = new System.Drawing.Size(100, 100);
        this.BevelGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
        this.BevelGallery.Size = new System.Drawing.Size(149, 34);
        this.BevelGallery.TabIndex = 9;
        this.BevelGallery.Text = "&Bevel";

            // BevelGallery, ThreeDOptionsOfBevelButton.
            this.ThreeDOptionsOfBevelButton.CommandName = "ThreeDOptions";
            this.ThreeDOptionsOfBevelButton.Id = "171108ee-1263-417f-aead-08443c5f57e3";
            this.ThreeDOptionsOfBevelButton.KeyTip = "O";
            this.ThreeDOptionsOfBevelButton.Location = new System.Drawing.Point(0, 0);
            this.ThreeDOptionsOfBevelButton.Name = "ThreeDOptionsOfBevelButton";
            this.ThreeDOptionsOfBevelButton.Size = new System.Drawing.Size(0, 23);
            this.ThreeDOptionsOfBevelButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MoreVariations_Small) });
            this.ThreeDOptionsOfBevelButton.TabIndex = 3;
            this.ThreeDOptionsOfBevelButton.Text = "3-D &Options...";

        // ThreeDRotationGallery.
        this.ThreeDRotationGallery.CommandName = "ThreeDRotation";
        this.ThreeDRotationGallery.Id = "de2932a9-f6d6-400e-9292-004c97d61b39";
        this.ThreeDRotationGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] { new Elegant.Ui.GalleryItemCategory("No Rotation", "No Rotation", false, true, null), new Elegant.Ui.GalleryItemCategory("Parallel", "Parallel", false, true, null), new Elegant.Ui.GalleryItemCategory("Perspective", "Perspective", false, true, null), new Elegant.Ui.GalleryItemCategory("Oblique", "Oblique", false, true, null) });
        this.ThreeDRotationGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
        this.ThreeDRotationGallery.ItemHeight = 58;
        this.ThreeDRotationGallery.Items.AddRange(new Object[] { new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoRotation_Large, null, "None", "No Rotation"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.IsometricLeftDown_Large, null, "Isometric Left Down", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.IsomtricRightUp_Large, null, "Isometric Right Up", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.IsometricTopUp_Large, null, "Isometric Top Up", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.IsometricBottomDown_Large, null, "Isometric Bottom Down", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffAxis1Left_Large, null, "Off Axis 1 Left", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffAxis1Right_Large, null, "Off Axis 1 Right", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffAxis1Top_Large, null, "Off Axis 1 Top", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffAxis2Left_Large, null, "Off Axis 2 Left", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffAxis2Right_Large, null, "Off Axis 2 Right", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffAxis2Top_Large, null, "Off Axis 2 Top", "Parallel"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PerspectiveFront_Large, null, "Perspective Front", "Perspective"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PerspectiveLeft_Large, null, "Perspective Left", "Perspective"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PerspectiveRight_Large, null, "Perspective Right", "Perspective"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PerspectiveBelow_Large, null, "Perspective Below", "Perspective"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ObliqueTopLeft_Large, null, "Oblique Top Left", "Oblique"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ObliqueTopRight_Large, null, "Oblique Top Right", "Oblique"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ObliqueBottomLeft_Large, null, "Oblique Bottom Left", "Oblique"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ObliqueBottomRight_Large, null, "Oblique Bottom Right", "Oblique") });
        this.ThreeDRotationGallery.ItemWidth = 58;
        this.ThreeDRotationGallery.KeyTip = "D";
        this.ThreeDRotationGallery.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources._3DRotation_Large) });
        this.ThreeDRotationGallery.Location = new System.Drawing.Point(2, 211);
        this.ThreeDRotationGallery.Margin = new System.Windows.Forms.Padding(0);
        this.ThreeDRotationGallery.Name = "ThreeDRotationGallery";
        this.ThreeDRotationGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] { this.ThreeDRotationOptionsButton });
        this.ThreeDRotationGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Right;
        this.ThreeDRotationGallery.Popup.Size = new System.Drawing.Size(100, 100);
        this.ThreeDRotationGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
        this.ThreeDRotationGallery.Size = new System.Drawing.Size(149, 34);
        this.ThreeDRotationGallery.TabIndex = 10;
        this.ThreeDRotationGallery.Text = "3-&D Rotation";

            // ThreeDRotationGallery, ThreeDRotationOptionsButton.
            this.ThreeDRotationOptionsButton.CommandName = "ThreeDRotationOptions";
            this.ThreeDRotationOptionsButton.Id = "93216cd2-0368-46e3-8957-f4343583b97e";
            this.ThreeDRotationOptionsButton.KeyTip = "R";
            this.ThreeDRotationOptionsButton.Location = new System.Drawing.Point(0, 0);
            this.ThreeDRotationOptionsButton.Name = "ThreeDRotationOptionsButton";
            this.ThreeDRotationOptionsButton.Size = new System.Drawing.Size(0, 23);
            this.ThreeDRotationOptionsButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureCorrectionsOptions) });
            this.ThreeDRotationOptionsButton.TabIndex = 3;
            this.ThreeDRotationOptionsButton.Text = "3-D &Rotation Options...";

        // PictureToolsTab, Arrange.
        this.PictureToolsArrangeGroup.Controls.Add(this.PositionGallery);
        this.PictureToolsArrangeGroup.Controls.Add(this.PictureToolsBringToFrontSplitButton);
        this.PictureToolsArrangeGroup.Controls.Add(this.PictureToolsSendToBackSplitButton);
        this.PictureToolsArrangeGroup.Controls.Add(this.PictureToolsTextWrappingDropDown);
        this.PictureToolsArrangeGroup.Controls.Add(this.PictureToolsAlignDropDown);
        this.PictureToolsArrangeGroup.Controls.Add(this.PictureToolsGroupDropDown);
        this.PictureToolsArrangeGroup.Controls.Add(this.PictureToolsRotateDropDown);
        this.PictureToolsArrangeGroup.DialogLauncherButtonVisible = false;
        this.PictureToolsArrangeGroup.Id = "585536e2-85cc-4ad4-8d09-88d4e8d09bd6";
        this.PictureToolsArrangeGroup.KeyTip = "ZA";
        this.PictureToolsArrangeGroup.Location = new System.Drawing.Point(369, 3);
        this.PictureToolsArrangeGroup.Name = "PictureToolsArrangeGroup";
        this.PictureToolsArrangeGroup.ScreenTip.Text = "Arrange";
        this.PictureToolsArrangeGroup.Size = new System.Drawing.Size(224, 0);
        this.PictureToolsArrangeGroup.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BringToFront_Small) });
        this.PictureToolsArrangeGroup.TabIndex = 7;
        this.PictureToolsArrangeGroup.Text = "Arrange";

        // PictureToolsArrangeGroup, PositionGallery.
        this.PositionGallery.CommandName = "Position";
        SampleRibbon.SetGalleryItemHeightMeasurementMode(this.PositionGallery, Elegant.Ui.GalleryItemHeightMeasurementMode.AllItemCategories);
        this.PositionGallery.Id = "fa9fa073-2586-4652-82f1-c0522effe060";
        this.PositionGallery.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupGalleryInformativenessLevel:DropDownLargeImageWithText";
        this.PositionGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] { new Elegant.Ui.GalleryItemCategory("In Line with Text", "In Line with Text", false, true, null), new Elegant.Ui.GalleryItemCategory("With Text Wrapping", "With Text Wrapping", false, true, null) });
        this.PositionGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
        this.PositionGallery.ItemContentPadding = new System.Windows.Forms.Padding(0);
        this.PositionGallery.ItemHeight = 54;
        this.PositionGallery.Items.AddRange(new Object[] { new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InLineWithText, null, "In Line with Text", "In Line with Text"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping1, null, "Postion in Top Left with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping2, null, "Postion in Top Center with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping3, null, "Postion in Top Right with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping4, null, "Postion in Middle Left with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping5, null, "Postion in Middle Center with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping6, null, "Postion in Middle Right with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping7, null, "Postion in Bottom Left with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping8, null, "Postion in Bottom Center with Square Text Wrapping", "With Text Wrapping"), new GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WithTextWrapping9, null, "Postion in Bottom Right with Square Text Wrapping", "With Text Wrapping") });
        this.PositionGallery.ItemWidth = 50;
        this.PositionGallery.KeyTip = "PO";
        this.PositionGallery.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Position_Large) });
        this.PositionGallery.Location = new System.Drawing.Point(4, 2);
        this.PositionGallery.Name = "PositionGallery";
        this.PositionGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] { this.MoreLayoutOptionsButton });
        this.PositionGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
        this.PositionGallery.Popup.Size = new System.Drawing.Size(100, 100);
        this.PositionGallery.PopupMinimumItemsInRowCount = 3;
        this.PositionGallery.ScreenTip.Caption = "Object Position";
        this.PositionGallery.ScreenTip.Text = "Position the selected object on the page.\r\n\r\nText is automatically set to wrap around the object.";
        this.PositionGallery.Size = new System.Drawing.Size(43, 0);
        this.PositionGallery.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Position_Small) });
        this.PositionGallery.TabIndex = 7;
        this.PositionGallery.Text = "Position";

            // PositionGallery, MoreLayoutOptionsButton.
            this.MoreLayoutOptionsButton.CommandName = "MoreLayoutOptions";
            this.MoreLayoutOptionsButton.Id = "6373d497-188f-4ecb-8e12-9048be0e91f6";
            this.MoreLayoutOptionsButton.KeyTip = "L";
            this.MoreLayoutOptionsButton.Location = new System.Drawing.Point(0, 0);
            this.MoreLayoutOptionsButton.Name = "MoreLayoutOptionsButton";
            this.MoreLayoutOptionsButton.Size = new System.Drawing.Size(0, 23);
            this.MoreLayoutOptionsButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MoreLayoutOptions_Small) });
            this.MoreLayoutOptionsButton.TabIndex = 3;
            this.MoreLayoutOptionsButton.Text = "More &Layout Options...";

        // PictureToolsArrangeGroup, PictureToolsBringToFrontSplitButton.
        this.PictureToolsBringToFrontSplitButton.ButtonScreenTip.Caption = "Bring to Front";
        this.PictureToolsBringToFrontSplitButton.ButtonScreenTip.Text = "Bring the selected object in front of all other objects so that no part of it is hidden behind another object.";
        this.PictureToolsBringToFrontSplitButton.CommandName = "BringToFront";
        this.PictureToolsBringToFrontSplitButton.DropDownKeyTip = "AF";
        this.PictureToolsBringToFrontSplitButton.DropDownScreenTip.Caption = "Bring to Front";
        this.PictureToolsBringToFrontSplitButton.DropDownScreenTip.Text = "Click here to bring the selected object forward one level or to the front of all objects.";
        this.PictureToolsBringToFrontSplitButton.Id = "f932ee5d-df33-47ea-8351-cabac5a4f6d2";
        this.PictureToolsBringToFrontSplitButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
        this.PictureToolsBringToFrontSplitButton.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BringToFront_Large) });
        this.PictureToolsArrangeGroup.SetLayoutGroupName(this.PictureToolsBringToFrontSplitButton, "Arrange 1");
        this.PictureToolsBringToFrontSplitButton.Location = new System.Drawing.Point(49, 2);
        this.PictureToolsBringToFrontSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
        this.PictureToolsBringToFrontSplitButton.Name = "PictureToolsBringToFrontSplitButton";
        this.PictureToolsBringToFrontSplitButton.Popup = this.popupMenu47;
        this.PictureToolsBringToFrontSplitButton.Size = new System.Drawing.Size(83, 0);
        this.PictureToolsBringToFrontSplitButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BringToFront_Small) });
        this.PictureToolsBringToFrontSplitButton.TabIndex = 1;
        this.PictureToolsBringToFrontSplitButton.Text = "Bring to Front";

            // PictureToolsArrangeGroup, popupMenu47.
            this.popupMenu47.Items.AddRange(new System.Windows.Forms.Control[] { this.PictureToolsBringToFrontButton, this.PictureToolsBringForwardButton, this.PictureToolsBringInFrontOfTextButton });
            this.popupMenu47.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
            this.popupMenu47.Size = new System.Drawing.Size(100, 100);

            // popupMenu47, PictureToolsBringToFrontButton.
            this.PictureToolsBringToFrontButton.CommandName = "BringToFrontOfBringToFront";
            this.PictureToolsBringToFrontButton.Id = "bea4f096-3697-4bbd-a801-adb546c601d9";
            this.PictureToolsBringToFrontButton.KeyTip = "R";
            this.PictureToolsBringToFrontButton.Location = new System.Drawing.Point(2, 2);
            this.PictureToolsBringToFrontButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsBringToFrontButton.Name = "PictureToolsBringToFrontButton";
            this.PictureToolsBringToFrontButton.ScreenTip.Caption = " ";
            this.PictureToolsBringToFrontButton.ScreenTip.Text = "Bring the selected object in front of all other objects so that no part of it is hidden behind another object.";
            this.PictureToolsBringToFrontButton.Size = new System.Drawing.Size(161, 21);
            this.PictureToolsBringToFrontButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BringToFront_Small) });
            this.PictureToolsBringToFrontButton.TabIndex = 3;
            this.PictureToolsBringToFrontButton.Text = "Bring to F&ront";

            // popupMenu47, PictureToolsBringForwardButton.
            this.PictureToolsBringForwardButton.CommandName = "BringForwardOfBringToFront";
            this.PictureToolsBringForwardButton.Id = "2795cd5e-792a-47ef-804a-114db06a8b88";
            this.PictureToolsBringForwardButton.KeyTip = "F";
            this.PictureToolsBringForwardButton.Location = new System.Drawing.Point(2, 23);
            this.PictureToolsBringForwardButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsBringForwardButton.Name = "PictureToolsBringForwardButton";
            this.PictureToolsBringForwardButton.Size = new System.Drawing.Size(161, 21);
            this.PictureToolsBringForwardButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BringForward_Small) });
            this.PictureToolsBringForwardButton.TabIndex = 4;
            this.PictureToolsBringForwardButton.Text = "Bring &Forward";

            // popupMenu47, PictureToolsBringInFrontOfTextButton.
            this.PictureToolsBringInFrontOfTextButton.CommandName = "BringInFrontOfTextOfBringToFront";
            this.PictureToolsBringInFrontOfTextButton.Id = "29d42931-52b2-4a8e-8372-d85c9539553a";
            this.PictureToolsBringInFrontOfTextButton.KeyTip = "T";
            this.PictureToolsBringInFrontOfTextButton.Location = new System.Drawing.Point(2, 44);
            this.PictureToolsBringInFrontOfTextButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsBringInFrontOfTextButton.Name = "PictureToolsBringInFrontOfTextButton";
            this.PictureToolsBringInFrontOfTextButton.Size = new System.Drawing.Size(161, 21);
            this.PictureToolsBringInFrontOfTextButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BringInFrontOfText_Small) });
            this.PictureToolsBringInFrontOfTextButton.TabIndex = 5;
            this.PictureToolsBringInFrontOfTextButton.Text = "Bring in Fron&t of Text";

        // PictureToolsArrangeGroup, PictureToolsSendToBackSplitButton.
        this.PictureToolsSendToBackSplitButton.ButtonScreenTip.Caption = "Send to Back";
        this.PictureToolsSendToBackSplitButton.ButtonScreenTip.Text = "Send the selected object behind all other objects.";
        this.PictureToolsSendToBackSplitButton.CommandName = "SendToBack";
        this.PictureToolsSendToBackSplitButton.DropDownKeyTip = "AE";
        this.PictureToolsSendToBackSplitButton.DropDownScreenTip.Caption = "Send to Back";
        this.PictureToolsSendToBackSplitButton.DropDownScreenTip.Text = "Click here to send the selected object back one level or to the back of all objects.";
        this.PictureToolsSendToBackSplitButton.Id = "eb829589-ccfe-48a5-95e4-162bcd4e2a24";
        this.PictureToolsSendToBackSplitButton.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
        this.PictureToolsSendToBackSplitButton.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SendToBack_Large) });
        this.PictureToolsArrangeGroup.SetLayoutGroupName(this.PictureToolsSendToBackSplitButton, "Arrange 1");
        this.PictureToolsSendToBackSplitButton.Location = new System.Drawing.Point(134, 2);
        this.PictureToolsSendToBackSplitButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
        this.PictureToolsSendToBackSplitButton.Name = "PictureToolsSendToBackSplitButton";
        this.PictureToolsSendToBackSplitButton.Popup = this.popupMenu46;
        this.PictureToolsSendToBackSplitButton.Size = new System.Drawing.Size(85, 0);
        this.PictureToolsSendToBackSplitButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SendToBack_Small) });
        this.PictureToolsSendToBackSplitButton.TabIndex = 2;
        this.PictureToolsSendToBackSplitButton.Text = "Send to Back";

            // PictureToolsArrangeGroup, popupMenu46.
            this.popupMenu46.Items.AddRange(new System.Windows.Forms.Control[] { this.PictureToolsSendToBackButton, this.PictureToolsSendBackwardButton, this.PictureToolsSendBehindTextButton });
            this.popupMenu46.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
            this.popupMenu46.Size = new System.Drawing.Size(100, 100);

            // popupMenu46, PictureToolsSendToBackButton.
            this.PictureToolsSendToBackButton.CommandName = "SendToBackOfSendToBack";
            this.PictureToolsSendToBackButton.Id = "c2b03fb3-e6de-46ab-850f-6ba36865b737";
            this.PictureToolsSendToBackButton.KeyTip = "K";
            this.PictureToolsSendToBackButton.Location = new System.Drawing.Point(2, 2);
            this.PictureToolsSendToBackButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsSendToBackButton.Name = "PictureToolsSendToBackButton";
            this.PictureToolsSendToBackButton.ScreenTip.Text = "Send the selected object behind all other objects.";
            this.PictureToolsSendToBackButton.Size = new System.Drawing.Size(143, 21);
            this.PictureToolsSendToBackButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SendToBack_Small) });
            this.PictureToolsSendToBackButton.TabIndex = 3;
            this.PictureToolsSendToBackButton.Text = "Send to Bac&k";

            // popupMenu46, PictureToolsSendBackwardButton.
            this.PictureToolsSendBackwardButton.CommandName = "SendBackwardOfSendToBack";
            this.PictureToolsSendBackwardButton.Id = "08395f00-66a5-4b1d-91c3-d5207a88d500";
            this.PictureToolsSendBackwardButton.KeyTip = "B";
            this.PictureToolsSendBackwardButton.Location = new System.Drawing.Point(2, 23);
            this.PictureToolsSendBackwardButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsSendBackwardButton.Name = "PictureToolsSendBackwardButton";
            this.PictureToolsSendBackwardButton.Size = new System.Drawing.Size(143, 21);
            this.PictureToolsSendBackwardButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SendBackward_Small) });
            this.PictureToolsSendBackwardButton.TabIndex = 4;
            this.PictureToolsSendBackwardButton.Text = "Send &Backward";

            // popupMenu46, PictureToolsSendBehindTextButton.
            this.PictureToolsSendBehindTextButton.CommandName = "SendBehindTextOfSendToBack";
            this.PictureToolsSendBehindTextButton.Id = "b336fdd7-83e9-444f-b262-cdb976fc14ef";
            this.PictureToolsSendBehindTextButton.KeyTip = "H";
            this.PictureToolsSendBehindTextButton.Location = new System.Drawing.Point(2, 44);
            this.PictureToolsSendBehindTextButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsSendBehindTextButton.Name = "PictureToolsSendBehindTextButton";
            this.PictureToolsSendBehindTextButton.Size = new System.Drawing.Size(143, 21);
            this.PictureToolsSendBehindTextButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.SendBehindText_Small) });
            this.PictureToolsSendBehindTextButton.TabIndex = 5;
            this.PictureToolsSendBehindTextButton.Text = "Send Be&hind Text";

        // PictureToolsArrangeGroup, PictureToolsTextWrappingDropDown.
        this.PictureToolsTextWrappingDropDown.CommandName = "TextWrapping";
        this.PictureToolsTextWrappingDropDown.Id = "693e1d17-cfc5-4586-ae65-5ef89b6166ec";
        this.PictureToolsTextWrappingDropDown.InformativenessExcludedLevels.Add("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
        this.PictureToolsTextWrappingDropDown.KeyTip = "TW";
        this.PictureToolsTextWrappingDropDown.LargeImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TextWrapping_Large) });
        this.PictureToolsArrangeGroup.SetLayoutGroupName(this.PictureToolsTextWrappingDropDown, "Arrange 1");
        this.PictureToolsTextWrappingDropDown.Location = new System.Drawing.Point(221, 2);
        this.PictureToolsTextWrappingDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
        this.PictureToolsTextWrappingDropDown.Name = "PictureToolsTextWrappingDropDown";
        this.PictureToolsTextWrappingDropDown.Padding = new System.Windows.Forms.Padding(3);
        this.PictureToolsTextWrappingDropDown.Popup = this.popupMenu45;
        this.PictureToolsTextWrappingDropDown.ScreenTip.Caption = "Text Wrapping";
        this.PictureToolsTextWrappingDropDown.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TextWrapping_ScreenTip;
        this.PictureToolsTextWrappingDropDown.ScreenTip.Text = "Change the way text wraps around the selected object.\r\n\r\nTo configure the object so" +
    " that it moves along with the text around it, select \"In Line With Text.\"";
        this.PictureToolsTextWrappingDropDown.Size = new System.Drawing.Size(87, 0);
        this.PictureToolsTextWrappingDropDown.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TextWrapping_Small) });
        this.PictureToolsTextWrappingDropDown.TabIndex = 3;
        this.PictureToolsTextWrappingDropDown.Text = "Text Wrapping";

            // PictureToolsTextWrappingDropDown, popupMenu45.
            this.popupMenu45.Items.AddRange(new System.Windows.Forms.Control[] { this.PictureToolsInLineWithTextToggleButton, this.PictureToolsseparator15, this.PictureToolsSquareToggleButton, this.PictureToolsTightToggleButton, this.PictureToolsBehindTextToggleButton, this.PictureToolsInFrontOfTextToggleButton, this.PictureToolsseparator16, this.PictureToolsTopAndBottomToggleButton, this.PictureToolsThroughToggleButton, this.PictureToolsseparator17, this.PictureToolsEditWrapPointsButton, this.PictureToolsMoreLayoutOptionsButton });
            this.popupMenu45.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
            this.popupMenu45.Size = new System.Drawing.Size(100, 100);

            // popupMenu45, PictureToolsInLineWithTextToggleButton.
            this.PictureToolsInLineWithTextToggleButton.CommandName = "InLineWithTextOfTextWrapping";
            this.PictureToolsInLineWithTextToggleButton.Id = "62002cdf-824d-40bc-946f-0606578ddde2";
            this.PictureToolsInLineWithTextToggleButton.KeyTip = "I";
            this.PictureToolsInLineWithTextToggleButton.Location = new System.Drawing.Point(2, 2);
            this.PictureToolsInLineWithTextToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsInLineWithTextToggleButton.Name = "PictureToolsInLineWithTextToggleButton";
            this.PictureToolsInLineWithTextToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsInLineWithTextToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InLineWithText_Small) });
            this.PictureToolsInLineWithTextToggleButton.TabIndex = 3;
            this.PictureToolsInLineWithTextToggleButton.Text = "&In Line with Text";

            // popupMenu45, PictureToolsseparator15.
            this.PictureToolsseparator15.Id = "ae2c1255-dd5b-4833-914a-5b3c58ddcf20";
            this.PictureToolsseparator15.Location = new System.Drawing.Point(2, 23);
            this.PictureToolsseparator15.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsseparator15.Name = "PictureToolsseparator15";
            this.PictureToolsseparator15.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.PictureToolsseparator15.Size = new System.Drawing.Size(171, 5);
            this.PictureToolsseparator15.TabIndex = 4;
            this.PictureToolsseparator15.Text = "separator15";

            // popupMenu45, PictureToolsSquareToggleButton.
            this.PictureToolsSquareToggleButton.CommandName = "SquareOfTextWrapping";
            this.PictureToolsSquareToggleButton.Id = "43f2c6fc-ff86-456f-88b5-c30b72c1062f";
            this.PictureToolsSquareToggleButton.KeyTip = "S";
            this.PictureToolsSquareToggleButton.Location = new System.Drawing.Point(2, 28);
            this.PictureToolsSquareToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsSquareToggleButton.Name = "PictureToolsSquareToggleButton";
            this.PictureToolsSquareToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsSquareToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Square_Small) });
            this.PictureToolsSquareToggleButton.TabIndex = 5;
            this.PictureToolsSquareToggleButton.Text = "&Square";

            // popupMenu45, PictureToolsTightToggleButton.
            this.PictureToolsTightToggleButton.CommandName = "TightOfTextWrapping";
            this.PictureToolsTightToggleButton.Id = "3477eaad-e84c-4efe-aa60-11a4df560c3f";
            this.PictureToolsTightToggleButton.KeyTip = "T";
            this.PictureToolsTightToggleButton.Location = new System.Drawing.Point(2, 49);
            this.PictureToolsTightToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsTightToggleButton.Name = "PictureToolsTightToggleButton";
            this.PictureToolsTightToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsTightToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Tight_Small) });
            this.PictureToolsTightToggleButton.TabIndex = 6;
            this.PictureToolsTightToggleButton.Text = "&Tight";

            // popupMenu45, PictureToolsBehindTextToggleButton.
            this.PictureToolsBehindTextToggleButton.CommandName = "BehindTextOfTextWrapping";
            this.PictureToolsBehindTextToggleButton.Id = "a29f314d-5ea1-4fdc-8171-8e8c5cae5584";
            this.PictureToolsBehindTextToggleButton.KeyTip = "D";
            this.PictureToolsBehindTextToggleButton.Location = new System.Drawing.Point(2, 70);
            this.PictureToolsBehindTextToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsBehindTextToggleButton.Name = "PictureToolsBehindTextToggleButton";
            this.PictureToolsBehindTextToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsBehindTextToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BehindText_Small) });
            this.PictureToolsBehindTextToggleButton.TabIndex = 7;
            this.PictureToolsBehindTextToggleButton.Text = "Behin&d Text";

            // popupMenu45, PictureToolsInFrontOfTextToggleButton.
            this.PictureToolsInFrontOfTextToggleButton.CommandName = "InFrontOfTextOfTextWrapping";
            this.PictureToolsInFrontOfTextToggleButton.Id = "27d2d373-f681-407c-9ac7-32a1197b7994";
            this.PictureToolsInFrontOfTextToggleButton.Location = new System.Drawing.Point(2, 91);
            this.PictureToolsInFrontOfTextToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsInFrontOfTextToggleButton.Name = "PictureToolsInFrontOfTextToggleButton";
            this.PictureToolsInFrontOfTextToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsInFrontOfTextToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InFrontOfText_Small) });
            this.PictureToolsInFrontOfTextToggleButton.TabIndex = 8;
            this.PictureToolsInFrontOfTextToggleButton.Text = "I&n Front of Text";

            // popupMenu45, PictureToolsseparator16.
            this.PictureToolsseparator16.Id = "87bab3fc-b3b5-478e-b3fa-0584cee8d523";
            this.PictureToolsseparator16.Location = new System.Drawing.Point(2, 112);
            this.PictureToolsseparator16.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsseparator16.Name = "PictureToolsseparator16";
            this.PictureToolsseparator16.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.PictureToolsseparator16.Size = new System.Drawing.Size(171, 5);
            this.PictureToolsseparator16.TabIndex = 9;
            this.PictureToolsseparator16.Text = "separator16";

            // popupMenu45, PictureToolsTopAndBottomToggleButton.
            this.PictureToolsTopAndBottomToggleButton.CommandName = "TopAndBottomOfTextWrapping";
            this.PictureToolsTopAndBottomToggleButton.Id = "903834df-560e-45d8-87f5-578b73f1d5c4";
            this.PictureToolsTopAndBottomToggleButton.KeyTip = "O";
            this.PictureToolsTopAndBottomToggleButton.Location = new System.Drawing.Point(2, 117);
            this.PictureToolsTopAndBottomToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsTopAndBottomToggleButton.Name = "PictureToolsTopAndBottomToggleButton";
            this.PictureToolsTopAndBottomToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsTopAndBottomToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TopAndBottom_Small) });
            this.PictureToolsTopAndBottomToggleButton.TabIndex = 10;
            this.PictureToolsTopAndBottomToggleButton.Text = "T&op And Bottom";

            // popupMenu45, PictureToolsThroughToggleButton.
            this.PictureToolsThroughToggleButton.CommandName = "ThroughOfTextWrapping";
            this.PictureToolsThroughToggleButton.Id = "9020d17a-84b8-4679-9bf6-94aa91988485";
            this.PictureToolsThroughToggleButton.KeyTip = "H";
            this.PictureToolsThroughToggleButton.Location = new System.Drawing.Point(2, 138);
            this.PictureToolsThroughToggleButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsThroughToggleButton.Name = "PictureToolsThroughToggleButton";
            this.PictureToolsThroughToggleButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsThroughToggleButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Through_Small) });
            this.PictureToolsThroughToggleButton.TabIndex = 11;
            this.PictureToolsThroughToggleButton.Text = "T&hrough";

            // popupMenu45, PictureToolsseparator17.
            this.PictureToolsseparator17.Id = "f5e353a3-9f2f-4c92-ae37-dcf696a76039";
            this.PictureToolsseparator17.Location = new System.Drawing.Point(2, 159);
            this.PictureToolsseparator17.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsseparator17.Name = "PictureToolsseparator17";
            this.PictureToolsseparator17.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
            this.PictureToolsseparator17.Size = new System.Drawing.Size(171, 5);
            this.PictureToolsseparator17.TabIndex = 12;
            this.PictureToolsseparator17.Text = "separator17";

            // popupMenu45, PictureToolsEditWrapPointsButton.
            this.PictureToolsEditWrapPointsButton.CommandName = "EditWrapPointsOfTextWrapping";
            this.PictureToolsEditWrapPointsButton.Id = "05e6a10f-64d8-42c4-8f27-70b531f9e0ae";
            this.PictureToolsEditWrapPointsButton.KeyTip = "E";
            this.PictureToolsEditWrapPointsButton.Location = new System.Drawing.Point(2, 164);
            this.PictureToolsEditWrapPointsButton.Margin = new System.Windows.Forms.Padding(0);
            this.PictureToolsEditWrapPointsButton.Name = "PictureToolsEditWrapPointsButton";
            this.PictureToolsEditWrapPointsButton.Size = new System.Drawing.Size(171, 21);
            this.PictureToolsEditWrapPointsButton.SmallImages.AddRange(new ControlImage[] { new ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.EditWrapPoints_Small) });
            this.PictureToolsEditWrapPointsButton.TabIndex = 13;
            this.PictureToolsEditWrapPointsButton.Text = "&Edit Wrap Points";

            // popupMenu45, PictureToolsMoreLayoutOptionsButton.
            this.PictureToolsMoreLayoutOptionsButton.CommandName = "MoreLayoutOptionsOfTextWrapping";
            this.PictureToolsMoreLayoutOptionsButton.Id = "569d08db-f6fe-4a7b-9253-d5ac077ef87a";
            this.PictureToolsMoreLayoutOptionsButton.KeyTip = "L";
        }

        #endregion
    }
}
