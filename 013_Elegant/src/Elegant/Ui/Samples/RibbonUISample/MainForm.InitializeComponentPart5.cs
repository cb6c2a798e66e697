/*
 * Sets up the picture-tool ribbon menus, the options bar and the status bar controls.
 */
namespace Elegant.Ui.Samples.RibbonUISample
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Windows.Forms;
    using Properties;

    /// <summary>
    /// Implements the main form of the application.
    /// </summary>
    public partial class MainForm : Form
    {
        /// <summary>
        /// Menu items stack at 21-pixel steps and separators take 5: Left 2, Center 23, Right 44,
        /// separator 65, Top 70.
        /// </summary>
        private void InitializeComponentPart5()
        {
            PictureToolsMoreLayoutOptionsButton.Location = new Point(2, 185);
            PictureToolsMoreLayoutOptionsButton.Margin = new Padding(0);
            PictureToolsMoreLayoutOptionsButton.Name = "PictureToolsMoreLayoutOptionsButton";
            PictureToolsMoreLayoutOptionsButton.Size = new Size(171, 21);
            PictureToolsMoreLayoutOptionsButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.MoreLayoutOptions_Small)});
            PictureToolsMoreLayoutOptionsButton.TabIndex = 14;
            PictureToolsMoreLayoutOptionsButton.Text = "More &Layout Options...";
            // 
            // PictureToolsAlignDropDown
            // 
            PictureToolsAlignDropDown.CommandName = "Align";
            PictureToolsAlignDropDown.Id = "67612489-40e3-427c-b2c7-4ecae7cab459";
            PictureToolsAlignDropDown.KeyTip = "AA";
            PictureToolsAlignDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Align_Large)});
            PictureToolsArrangeGroup.SetLayoutGroupName(PictureToolsAlignDropDown, "Arrange 1");
            PictureToolsAlignDropDown.Location = new Point(310, 2);
            PictureToolsAlignDropDown.Margin = new Padding(1, 0, 1, 0);
            PictureToolsAlignDropDown.Name = "PictureToolsAlignDropDown";
            PictureToolsAlignDropDown.Padding = new Padding(3);
            PictureToolsAlignDropDown.Popup = popupMenu44;
            PictureToolsAlignDropDown.ScreenTip.Caption = "Align";
            PictureToolsAlignDropDown.ScreenTip.Text = "Align the edges of multiple selected objects.\r\n\r\nYou can also center them or distr" +
                "ibute them evenly across the page.";
            PictureToolsAlignDropDown.Size = new Size(40, 0);
            PictureToolsAlignDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Align_Small)});
            PictureToolsAlignDropDown.TabIndex = 4;
            PictureToolsAlignDropDown.Text = "Align";
            // 
            // popupMenu44
            // 
            popupMenu44.Items.AddRange(new Control[] {
            PictureToolsAlignLeftButton,
            PictureToolsAlignCenterButton,
            PictureToolsAlignRightButton,
            PictureToolsseparator11,
            PictureToolsAlignTopButton,
            PictureToolsAlignMiddleButton,
            PictureToolsAlignBottomButton,
            PictureToolsseparator12,
            PictureToolsDistributeHorizontallyButton,
            PictureToolsDistributeVerticallyButton,
            PictureToolsseparator13,
            PictureToolsAlignToPageToggleButton,
            PictureToolsAlignToMarginToggleButton,
            PictureToolsAlignSelectedObjectsToggleButton,
            PictureToolsseparator14,
            PictureToolsViewGridlinesToggleButton,
            PictureToolsGridSettingsButton});
            popupMenu44.PlacementMode = PopupPlacementMode.RightTop;
            popupMenu44.Size = new Size(100, 100);
            // 
            // PictureToolsAlignLeftButton
            // 
            PictureToolsAlignLeftButton.CommandName = "AlignLeftOfAlign";
            PictureToolsAlignLeftButton.Id = "d6b91306-6b38-4d27-870f-1adc7f04260e";
            PictureToolsAlignLeftButton.KeyTip = "L";
            PictureToolsAlignLeftButton.Location = new Point(2, 2);
            PictureToolsAlignLeftButton.Margin = new Padding(0);
            PictureToolsAlignLeftButton.Name = "PictureToolsAlignLeftButton";
            PictureToolsAlignLeftButton.ScreenTip.Text = "Align Objects Left";
            PictureToolsAlignLeftButton.Size = new Size(166, 21);
            PictureToolsAlignLeftButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Align_Small)});
            PictureToolsAlignLeftButton.TabIndex = 3;
            PictureToolsAlignLeftButton.Text = "Align &Left";
            // 
            // PictureToolsAlignCenterButton
            // 
            PictureToolsAlignCenterButton.CommandName = "AlignCenterOfAlign";
            PictureToolsAlignCenterButton.Id = "d3aa95a7-e1fe-405c-9265-6fb63c9a06e1";
            PictureToolsAlignCenterButton.KeyTip = "C";
            PictureToolsAlignCenterButton.Location = new Point(2, 23);
            PictureToolsAlignCenterButton.Margin = new Padding(0);
            PictureToolsAlignCenterButton.Name = "PictureToolsAlignCenterButton";
            PictureToolsAlignCenterButton.ScreenTip.Text = "Align Objects Center";
            PictureToolsAlignCenterButton.Size = new Size(166, 21);
            PictureToolsAlignCenterButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.AlignCenter_Small)});
            PictureToolsAlignCenterButton.TabIndex = 4;
            PictureToolsAlignCenterButton.Text = "Align &Center";
            // 
            // PictureToolsAlignRightButton
            // 
            PictureToolsAlignRightButton.CommandName = "AlignRightOfAlign";
            PictureToolsAlignRightButton.Id = "f04167ba-caf2-4907-a1a8-2aafb43b155b";
            PictureToolsAlignRightButton.KeyTip = "R";
            PictureToolsAlignRightButton.Location = new Point(2, 44);
            PictureToolsAlignRightButton.Margin = new Padding(0);
            PictureToolsAlignRightButton.Name = "PictureToolsAlignRightButton";
            PictureToolsAlignRightButton.ScreenTip.Text = "Align Objects Right";
            PictureToolsAlignRightButton.Size = new Size(166, 21);
            PictureToolsAlignRightButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.AlignRight_Small)});
            PictureToolsAlignRightButton.TabIndex = 5;
            PictureToolsAlignRightButton.Text = "Align &Right";
            // 
            // PictureToolsseparator11
            // 
            PictureToolsseparator11.Id = "d0060404-0551-464a-a886-b5af8452fbea";
            PictureToolsseparator11.Location = new Point(2, 65);
            PictureToolsseparator11.Margin = new Padding(0);
            PictureToolsseparator11.Name = "PictureToolsseparator11";
            PictureToolsseparator11.Orientation = SeparatorOrientation.Horizontal;
            PictureToolsseparator11.Size = new Size(166, 5);
            PictureToolsseparator11.TabIndex = 6;
            PictureToolsseparator11.Text = "separator11";
            // 
            // PictureToolsAlignTopButton
            // 
            PictureToolsAlignTopButton.CommandName = "AlignTopOfAlign";
            PictureToolsAlignTopButton.Id = "4d013bc8-4f20-4a1a-9086-b1ec81f26576";
            PictureToolsAlignTopButton.KeyTip = "T";
            PictureToolsAlignTopButton.Location = new Point(2, 70);
            PictureToolsAlignTopButton.Margin = new Padding(0);
            PictureToolsAlignTopButton.Name = "PictureToolsAlignTopButton";
            PictureToolsAlignTopButton.ScreenTip.Text = "Align Objects Top";
            PictureToolsAlignTopButton.Size = new Size(166, 21);
            PictureToolsAlignTopButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.AlignTop_Small)});
            PictureToolsAlignTopButton.TabIndex = 7;
            PictureToolsAlignTopButton.Text = "Align &Top";
            // 
            // PictureToolsAlignMiddleButton
            // 
            PictureToolsAlignMiddleButton.CommandName = "AlignMiddleOfAlign";
            PictureToolsAlignMiddleButton.Id = "26f9a84f-5115-41b5-8368-c2667966711e";
            PictureToolsAlignMiddleButton.KeyTip = "M";
            PictureToolsAlignMiddleButton.Location = new Point(2, 91);
            PictureToolsAlignMiddleButton.Margin = new Padding(0);
            PictureToolsAlignMiddleButton.Name = "PictureToolsAlignMiddleButton";
            PictureToolsAlignMiddleButton.ScreenTip.Text = "Align Objects Middle";
            PictureToolsAlignMiddleButton.Size = new Size(166, 21);
            PictureToolsAlignMiddleButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.AlignMiddle_Small)});
            PictureToolsAlignMiddleButton.TabIndex = 8;
            PictureToolsAlignMiddleButton.Text = "Align &Middle";
            // 
            // PictureToolsAlignBottomButton
            // 
            PictureToolsAlignBottomButton.CommandName = "AlignBottomOfAlign";
            PictureToolsAlignBottomButton.Id = "94a42ed1-f70d-41c6-87a2-e6438b6af339";
            PictureToolsAlignBottomButton.KeyTip = "B";
            PictureToolsAlignBottomButton.Location = new Point(2, 112);
            PictureToolsAlignBottomButton.Margin = new Padding(0);
            PictureToolsAlignBottomButton.Name = "PictureToolsAlignBottomButton";
            PictureToolsAlignBottomButton.ScreenTip.Text = "Align Objects Bottom";
            PictureToolsAlignBottomButton.Size = new Size(166, 21);
            PictureToolsAlignBottomButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.AlignBottom_Small)});
            PictureToolsAlignBottomButton.TabIndex = 9;
            PictureToolsAlignBottomButton.Text = "Align &Bottom";
            // 
            // PictureToolsseparator12
            // 
            PictureToolsseparator12.Id = "ee5b2b4a-b227-40ca-bffb-def94561f06c";
            PictureToolsseparator12.Location = new Point(2, 133);
            PictureToolsseparator12.Margin = new Padding(0);
            PictureToolsseparator12.Name = "PictureToolsseparator12";
            PictureToolsseparator12.Orientation = SeparatorOrientation.Horizontal;
            PictureToolsseparator12.Size = new Size(166, 5);
            PictureToolsseparator12.TabIndex = 10;
            PictureToolsseparator12.Text = "separator12";
            // 
            // PictureToolsDistributeHorizontallyButton
            // 
            PictureToolsDistributeHorizontallyButton.CommandName = "DistributeHorizontallyOfAlign";
            PictureToolsDistributeHorizontallyButton.Id = "6dd3beb7-c5a6-4f0c-9980-820b1c6966cc";
            PictureToolsDistributeHorizontallyButton.KeyTip = "H";
            PictureToolsDistributeHorizontallyButton.Location = new Point(2, 138);
            PictureToolsDistributeHorizontallyButton.Margin = new Padding(0);
            PictureToolsDistributeHorizontallyButton.Name = "PictureToolsDistributeHorizontallyButton";
            PictureToolsDistributeHorizontallyButton.Size = new Size(166, 21);
            PictureToolsDistributeHorizontallyButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.DistributeHorizontally_Small)});
            PictureToolsDistributeHorizontallyButton.TabIndex = 11;
            PictureToolsDistributeHorizontallyButton.Text = "Distribute &Horizontally";
            // 
            // PictureToolsDistributeVerticallyButton
            // 
            PictureToolsDistributeVerticallyButton.CommandName = "DistributeVerticallyOfAlign";
            PictureToolsDistributeVerticallyButton.Id = "a9172504-07fb-4abc-9373-e72d604a7c75";
            PictureToolsDistributeVerticallyButton.KeyTip = "V";
            PictureToolsDistributeVerticallyButton.Location = new Point(2, 159);
            PictureToolsDistributeVerticallyButton.Margin = new Padding(0);
            PictureToolsDistributeVerticallyButton.Name = "PictureToolsDistributeVerticallyButton";
            PictureToolsDistributeVerticallyButton.Size = new Size(166, 21);
            PictureToolsDistributeVerticallyButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.DistributeVertically_Small)});
            PictureToolsDistributeVerticallyButton.TabIndex = 12;
            PictureToolsDistributeVerticallyButton.Text = "Distribute &Vertically";
            // 
            // PictureToolsseparator13
            // 
            PictureToolsseparator13.Id = "76097f20-3b4e-4820-bfc3-b33a5a855fc2";
            PictureToolsseparator13.Location = new Point(2, 180);
            PictureToolsseparator13.Margin = new Padding(0);
            PictureToolsseparator13.Name = "PictureToolsseparator13";
            PictureToolsseparator13.Orientation = SeparatorOrientation.Horizontal;
            PictureToolsseparator13.Size = new Size(166, 5);
            PictureToolsseparator13.TabIndex = 13;
            PictureToolsseparator13.Text = "separator13";
            // 
            // PictureToolsAlignToPageToggleButton
            // 
            PictureToolsAlignToPageToggleButton.CommandName = "AlignToPageOfAlign";
            PictureToolsAlignToPageToggleButton.Id = "e5040b53-9aaa-4bb9-8d1a-ef78b6fbc6e4";
            PictureToolsAlignToPageToggleButton.KeyTip = "P";
            PictureToolsAlignToPageToggleButton.Location = new Point(2, 185);
            PictureToolsAlignToPageToggleButton.Margin = new Padding(0);
            PictureToolsAlignToPageToggleButton.Name = "PictureToolsAlignToPageToggleButton";
            PictureToolsAlignToPageToggleButton.Size = new Size(166, 21);
            PictureToolsAlignToPageToggleButton.TabIndex = 14;
            PictureToolsAlignToPageToggleButton.Text = "Align to &Page";
            // 
            // PictureToolsAlignToMarginToggleButton
            // 
            PictureToolsAlignToMarginToggleButton.CommandName = "AlignToMarginOfAlign";
            PictureToolsAlignToMarginToggleButton.Id = "c0cb25d3-ff7a-4058-b8c7-84c7b9e8348e";
            PictureToolsAlignToMarginToggleButton.KeyTip = "A";
            PictureToolsAlignToMarginToggleButton.Location = new Point(2, 206);
            PictureToolsAlignToMarginToggleButton.Margin = new Padding(0);
            PictureToolsAlignToMarginToggleButton.Name = "PictureToolsAlignToMarginToggleButton";
            PictureToolsAlignToMarginToggleButton.Size = new Size(166, 21);
            PictureToolsAlignToMarginToggleButton.TabIndex = 15;
            PictureToolsAlignToMarginToggleButton.Text = "&Align to Margin";
            // 
            // PictureToolsAlignSelectedObjectsToggleButton
            // 
            PictureToolsAlignSelectedObjectsToggleButton.CommandName = "AlignSelectedObjectsOfAlign";
            PictureToolsAlignSelectedObjectsToggleButton.Id = "0b2859a0-90f6-446c-9b66-70fa85d212c6";
            PictureToolsAlignSelectedObjectsToggleButton.KeyTip = "O";
            PictureToolsAlignSelectedObjectsToggleButton.Location = new Point(2, 227);
            PictureToolsAlignSelectedObjectsToggleButton.Margin = new Padding(0);
            PictureToolsAlignSelectedObjectsToggleButton.Name = "PictureToolsAlignSelectedObjectsToggleButton";
            PictureToolsAlignSelectedObjectsToggleButton.Size = new Size(166, 21);
            PictureToolsAlignSelectedObjectsToggleButton.TabIndex = 16;
            PictureToolsAlignSelectedObjectsToggleButton.Text = "Align Selected &Objects";
            // 
            // PictureToolsseparator14
            // 
            PictureToolsseparator14.Id = "2a387214-b0ac-474d-9929-ac342eee4e95";
            PictureToolsseparator14.Location = new Point(2, 248);
            PictureToolsseparator14.Margin = new Padding(0);
            PictureToolsseparator14.Name = "PictureToolsseparator14";
            PictureToolsseparator14.Orientation = SeparatorOrientation.Horizontal;
            PictureToolsseparator14.Size = new Size(166, 5);
            PictureToolsseparator14.TabIndex = 17;
            PictureToolsseparator14.Text = "separator14";
            // 
            // PictureToolsViewGridlinesToggleButton
            // 
            PictureToolsViewGridlinesToggleButton.CommandName = "ViewGridlinesOfAlign";
            PictureToolsViewGridlinesToggleButton.Id = "70161758-48a8-4e97-be20-a81b03329ce4";
            PictureToolsViewGridlinesToggleButton.KeyTip = "S";
            PictureToolsViewGridlinesToggleButton.Location = new Point(2, 253);
            PictureToolsViewGridlinesToggleButton.Margin = new Padding(0);
            PictureToolsViewGridlinesToggleButton.Name = "PictureToolsViewGridlinesToggleButton";
            PictureToolsViewGridlinesToggleButton.Size = new Size(166, 21);
            PictureToolsViewGridlinesToggleButton.TabIndex = 18;
            PictureToolsViewGridlinesToggleButton.Text = "View Gridline&s";
            // 
            // PictureToolsGridSettingsButton
            // 
            PictureToolsGridSettingsButton.CommandName = "GridSettingsOfAlign";
            PictureToolsGridSettingsButton.Id = "8d33e479-f502-41e0-9358-e42892de693f";
            PictureToolsGridSettingsButton.KeyTip = "G";
            PictureToolsGridSettingsButton.Location = new Point(2, 274);
            PictureToolsGridSettingsButton.Margin = new Padding(0);
            PictureToolsGridSettingsButton.Name = "PictureToolsGridSettingsButton";
            PictureToolsGridSettingsButton.Size = new Size(166, 21);
            PictureToolsGridSettingsButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.GridSettings_Small)});
            PictureToolsGridSettingsButton.TabIndex = 19;
            PictureToolsGridSettingsButton.Text = "&Grid Settings...";
            // 
            // PictureToolsGroupDropDown
            // 
            PictureToolsGroupDropDown.CommandName = "Group";
            PictureToolsGroupDropDown.Id = "f93693ac-7e22-4ec5-adcb-6512e28b0508";
            PictureToolsGroupDropDown.KeyTip = "AG";
            PictureToolsGroupDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Group_Large)});
            PictureToolsArrangeGroup.SetLayoutGroupName(PictureToolsGroupDropDown, "Arrange 1");
            PictureToolsGroupDropDown.Location = new Point(352, 2);
            PictureToolsGroupDropDown.Margin = new Padding(1, 0, 1, 0);
            PictureToolsGroupDropDown.Name = "PictureToolsGroupDropDown";
            PictureToolsGroupDropDown.Padding = new Padding(3);
            PictureToolsGroupDropDown.Popup = popupMenu43;
            PictureToolsGroupDropDown.ScreenTip.Caption = "Group";
            PictureToolsGroupDropDown.ScreenTip.Text = "Group objects together so that they can be treated like a single object.";
            PictureToolsGroupDropDown.Size = new Size(46, 0);
            PictureToolsGroupDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Group_Small)});
            PictureToolsGroupDropDown.TabIndex = 6;
            PictureToolsGroupDropDown.Text = "Group";
            // 
            // popupMenu43
            // 
            popupMenu43.Items.AddRange(new Control[] {
            PictureToolsGroupButton,
            PictureToolsRegroupButton,
            PictureToolsseparator10,
            PictureToolsUngroupButton});
            popupMenu43.PlacementMode = PopupPlacementMode.RightTop;
            popupMenu43.Size = new Size(100, 100);
            // 
            // PictureToolsGroupButton
            // 
            PictureToolsGroupButton.CommandName = "GroupOfGroup";
            PictureToolsGroupButton.Id = "766d080a-ada7-49cf-88f9-866db4fd9c65";
            PictureToolsGroupButton.KeyTip = "G";
            PictureToolsGroupButton.Location = new Point(2, 2);
            PictureToolsGroupButton.Margin = new Padding(0);
            PictureToolsGroupButton.Name = "PictureToolsGroupButton";
            PictureToolsGroupButton.ScreenTip.Text = "Join two or more selected objects together so they will be treated as one object" +
                ".";
            PictureToolsGroupButton.Size = new Size(138, 21);
            PictureToolsGroupButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Group_Small)});
            PictureToolsGroupButton.TabIndex = 3;
            PictureToolsGroupButton.Text = "&Group";
            // 
            // PictureToolsRegroupButton
            // 
            PictureToolsRegroupButton.CommandName = "RegroupOfGroup";
            PictureToolsRegroupButton.Id = "f71ec5ec-0d3e-4d43-a04a-7443ebe6c922";
            PictureToolsRegroupButton.KeyTip = "E";
            PictureToolsRegroupButton.Location = new Point(2, 23);
            PictureToolsRegroupButton.Margin = new Padding(0);
            PictureToolsRegroupButton.Name = "PictureToolsRegroupButton";
            PictureToolsRegroupButton.Size = new Size(138, 21);
            PictureToolsRegroupButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Regroup_Small)});
            PictureToolsRegroupButton.TabIndex = 4;
            PictureToolsRegroupButton.Text = "R&egroup";
            // 
            // PictureToolsseparator10
            // 
            PictureToolsseparator10.Id = "dbbc2ec3-3a28-4a42-9d11-4dcd60c0a87d";
            PictureToolsseparator10.Location = new Point(2, 44);
            PictureToolsseparator10.Margin = new Padding(0);
            PictureToolsseparator10.Name = "PictureToolsseparator10";
            PictureToolsseparator10.Orientation = SeparatorOrientation.Horizontal;
            PictureToolsseparator10.Size = new Size(138, 5);
            PictureToolsseparator10.TabIndex = 5;
            PictureToolsseparator10.Text = "separator10";
            // 
            // PictureToolsUngroupButton
            // 
            PictureToolsUngroupButton.CommandName = "UngroupOfGroup";
            PictureToolsUngroupButton.Id = "e11a6a0e-56c6-438c-956b-cdc017dc052f";
            PictureToolsUngroupButton.KeyTip = "U";
            PictureToolsUngroupButton.Location = new Point(2, 49);
            PictureToolsUngroupButton.Margin = new Padding(0);
            PictureToolsUngroupButton.Name = "PictureToolsUngroupButton";
            PictureToolsUngroupButton.ScreenTip.Text = "Break a set of grouped objects back into individual objects.";
            PictureToolsUngroupButton.Size = new Size(138, 21);
            PictureToolsUngroupButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Ungroup_Small)});
            PictureToolsUngroupButton.TabIndex = 6;
            PictureToolsUngroupButton.Text = "&Ungroup";
            // 
            // PictureToolsRotateDropDown
            // 
            PictureToolsRotateDropDown.CommandName = "Rotate";
            PictureToolsRotateDropDown.Id = "b74f0186-d7b4-4f64-8023-4f67e94ba70e";
            PictureToolsRotateDropDown.KeyTip = "AY";
            PictureToolsRotateDropDown.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Rotate_Large)});
            PictureToolsArrangeGroup.SetLayoutGroupName(PictureToolsRotateDropDown, "Arrange 1");
            PictureToolsRotateDropDown.Location = new Point(400, 2);
            PictureToolsRotateDropDown.Margin = new Padding(1, 0, 1, 0);
            PictureToolsRotateDropDown.Name = "PictureToolsRotateDropDown";
            PictureToolsRotateDropDown.Padding = new Padding(3);
            PictureToolsRotateDropDown.Popup = popupMenu42;
            PictureToolsRotateDropDown.ScreenTip.Caption = "Rotate";
            PictureToolsRotateDropDown.ScreenTip.Text = "Rotate or flip the selected object.";
            PictureToolsRotateDropDown.Size = new Size(49, 0);
            PictureToolsRotateDropDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Rotate_Small)});
            PictureToolsRotateDropDown.TabIndex = 5;
            PictureToolsRotateDropDown.Text = "Rotate";
            // 
            // popupMenu42
            // 
            popupMenu42.Items.AddRange(new Control[] {
            PictureToolsRotateRight90Button,
            PictureToolsRotateLeft90Button,
            PictureToolsFlipVerticalButton,
            PictureToolsFlipHorizontalButton});
            popupMenu42.PlacementMode = PopupPlacementMode.RightTop;
            popupMenu42.Size = new Size(100, 100);
            // 
            // PictureToolsRotateRight90Button
            // 
            PictureToolsRotateRight90Button.CommandName = "RotateRight90OfRotate";
            PictureToolsRotateRight90Button.Id = "fb8ff0be-0a86-4039-bf81-bcba0da67315";
            PictureToolsRotateRight90Button.KeyTip = "R";
            PictureToolsRotateRight90Button.Location = new Point(2, 2);
            PictureToolsRotateRight90Button.Margin = new Padding(0);
            PictureToolsRotateRight90Button.Name = "PictureToolsRotateRight90Button";
            PictureToolsRotateRight90Button.ScreenTip.Text = "Rotate Right 90 degree";
            PictureToolsRotateRight90Button.Size = new Size(172, 21);
            PictureToolsRotateRight90Button.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Rotate_Small)});
            PictureToolsRotateRight90Button.TabIndex = 3;
            PictureToolsRotateRight90Button.Text = "Rotate &Right 90 degree";
            // 
            // PictureToolsRotateLeft90Button
            // 
            PictureToolsRotateLeft90Button.CommandName = "RotateLeft90OfRotate";
            PictureToolsRotateLeft90Button.Id = "0f7e390e-a6c2-4f14-948e-074a0d61c992";
            PictureToolsRotateLeft90Button.KeyTip = "L";
            PictureToolsRotateLeft90Button.Location = new Point(2, 23);
            PictureToolsRotateLeft90Button.Margin = new Padding(0);
            PictureToolsRotateLeft90Button.Name = "PictureToolsRotateLeft90Button";
            PictureToolsRotateLeft90Button.ScreenTip.Text = "Rotate Left 90 degree";
            PictureToolsRotateLeft90Button.Size = new Size(172, 21);
            PictureToolsRotateLeft90Button.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.RotateLeft_Small)});
            PictureToolsRotateLeft90Button.TabIndex = 4;
            PictureToolsRotateLeft90Button.Text = "Rotate &Left 90 degree";
            // 
            // PictureToolsFlipVerticalButton
            // 
            PictureToolsFlipVerticalButton.CommandName = "FlipVerticalOfRotate";
            PictureToolsFlipVerticalButton.Id = "2faed03f-db32-4de5-b84b-98844f1d1cc7";
            PictureToolsFlipVerticalButton.KeyTip = "V";
            PictureToolsFlipVerticalButton.Location = new Point(2, 44);
            PictureToolsFlipVerticalButton.Margin = new Padding(0);
            PictureToolsFlipVerticalButton.Name = "PictureToolsFlipVerticalButton";
            PictureToolsFlipVerticalButton.ScreenTip.Text = "Flip Vertical";
            PictureToolsFlipVerticalButton.Size = new Size(172, 21);
            PictureToolsFlipVerticalButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.FlipVertical_Small)});
            PictureToolsFlipVerticalButton.TabIndex = 5;
            PictureToolsFlipVerticalButton.Text = "Flip &Vertical";
            // 
            // PictureToolsFlipHorizontalButton
            // 
            PictureToolsFlipHorizontalButton.CommandName = "FlipHorizontalOfRotate";
            PictureToolsFlipHorizontalButton.Id = "715f102b-c8c3-458e-b0c7-e945d9a37f26";
            PictureToolsFlipHorizontalButton.KeyTip = "H";
            PictureToolsFlipHorizontalButton.Location = new Point(2, 65);
            PictureToolsFlipHorizontalButton.Margin = new Padding(0);
            PictureToolsFlipHorizontalButton.Name = "PictureToolsFlipHorizontalButton";
            PictureToolsFlipHorizontalButton.ScreenTip.Text = "Flip Horizontal";
            PictureToolsFlipHorizontalButton.Size = new Size(172, 21);
            PictureToolsFlipHorizontalButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.FlipHorizontal_Small)});
            PictureToolsFlipHorizontalButton.TabIndex = 6;
            PictureToolsFlipHorizontalButton.Text = "Flip &Horizontal";
            // 
            // PictureToolsSizeGroup
            // 
            PictureToolsSizeGroup.Controls.Add(PictureToolsCropToggleButton);
            PictureToolsSizeGroup.Controls.Add(PictureToolsHeightNumericUpDown);
            PictureToolsSizeGroup.Controls.Add(PictureToolsWidthNumericUpDown);
            PictureToolsSizeGroup.DialogLauncherButtonKeyTip = "SZ";
            PictureToolsSizeGroup.DialogLauncherButtonScreenTip.Caption = "Size";
            PictureToolsSizeGroup.DialogLauncherButtonScreenTip.Image = Resources.SizeLauncherButtonScreenTip_Large;
            PictureToolsSizeGroup.DialogLauncherButtonScreenTip.Text = "Show the Size dialog box to change the size of the shape or picture, and to spec" +
                "ify alternative text.";
            PictureToolsSizeGroup.Id = "1516648c-a0f5-4f01-a91b-c9d2553c1df0";
            PictureToolsSizeGroup.KeyTip = "ZZ";
            PictureToolsSizeGroup.Location = new Point(595, 3);
            PictureToolsSizeGroup.Name = "PictureToolsSizeGroup";
            PictureToolsSizeGroup.ScreenTip.Text = "Picture Size";
            PictureToolsSizeGroup.Size = new Size(181, 0);
            PictureToolsSizeGroup.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.ShapeHeight_Small)});
            PictureToolsSizeGroup.TabIndex = 3;
            PictureToolsSizeGroup.Text = "Size";
            // 
            // PictureToolsCropToggleButton
            // 
            PictureToolsCropToggleButton.CommandName = "Crop";
            PictureToolsCropToggleButton.Id = "60be4f6e-c3c4-4c6b-8580-9c04eb1e41fe";
            PictureToolsCropToggleButton.InformativenessFixedLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
            PictureToolsCropToggleButton.KeyTip = "C";
            PictureToolsCropToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Crop_Large)});
            PictureToolsCropToggleButton.Location = new Point(4, 2);
            PictureToolsCropToggleButton.Name = "PictureToolsCropToggleButton";
            PictureToolsCropToggleButton.ScreenTip.Caption = "Crop";
            PictureToolsCropToggleButton.ScreenTip.Text = "Crop the picture to remove any unwanted parts.";
            PictureToolsCropToggleButton.Size = new Size(42, 0);
            PictureToolsCropToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.Crop_Small)});
            PictureToolsCropToggleButton.TabIndex = 0;
            PictureToolsCropToggleButton.Text = "Crop";
            // 
            // PictureToolsHeightNumericUpDown
            // 
            PictureToolsHeightNumericUpDown.CommandName = "HeightNumericUpDown";
            PictureToolsHeightNumericUpDown.EditorImage = null;
            PictureToolsHeightNumericUpDown.EditorImageSize = new Size(0, 0);
            PictureToolsHeightNumericUpDown.Id = "6549c0c8-385d-4bd7-891d-0911cd7661d7";
            PictureToolsHeightNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel");
            PictureToolsHeightNumericUpDown.InformativenessMinimumLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithImage";
            PictureToolsHeightNumericUpDown.KeyTip = "H";
            PictureToolsHeightNumericUpDown.LabelAreaWidthTemplate = "Height:";
            PictureToolsHeightNumericUpDown.LabelText = "Height:";
            PictureToolsSizeGroup.SetLayoutGroupName(PictureToolsHeightNumericUpDown, "Size");
            PictureToolsHeightNumericUpDown.Location = new Point(48, 2);
            PictureToolsHeightNumericUpDown.Name = "PictureToolsHeightNumericUpDown";
            PictureToolsHeightNumericUpDown.ScreenTip.Caption = "Shape Height";
            PictureToolsHeightNumericUpDown.ScreenTip.Text = "Change the height of the shape or picture.";
            PictureToolsHeightNumericUpDown.Size = new Size(73, 19);
            PictureToolsHeightNumericUpDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.ShapeHeight_Small)});
            PictureToolsHeightNumericUpDown.TabIndex = 1;
            PictureToolsHeightNumericUpDown.TextEditorWidth = 50;
            PictureToolsSizeGroup.SetVerticallyDistributed(PictureToolsHeightNumericUpDown, true);
            // 
            // PictureToolsWidthNumericUpDown
            // 
            PictureToolsWidthNumericUpDown.CommandName = "WidthNumericUpDown";
            PictureToolsWidthNumericUpDown.EditorImage = null;
            PictureToolsWidthNumericUpDown.EditorImageSize = new Size(0, 0);
            PictureToolsWidthNumericUpDown.Id = "bc52bb5b-7208-4b61-8177-4e7dc0144a44";
            PictureToolsWidthNumericUpDown.InformativenessExcludedLevels.Add("Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel");
            PictureToolsWidthNumericUpDown.InformativenessMinimumLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithImage";
            PictureToolsWidthNumericUpDown.KeyTip = "W";
            PictureToolsWidthNumericUpDown.LabelAreaWidthTemplate = "Height:";
            PictureToolsWidthNumericUpDown.LabelText = "Width:";
            PictureToolsSizeGroup.SetLayoutGroupName(PictureToolsWidthNumericUpDown, "Size");
            PictureToolsWidthNumericUpDown.Location = new Point(123, 2);
            PictureToolsWidthNumericUpDown.Name = "PictureToolsWidthNumericUpDown";
            PictureToolsWidthNumericUpDown.ScreenTip.Caption = "Shape Width";
            PictureToolsWidthNumericUpDown.ScreenTip.Text = "Change the width of the shape or picture.";
            PictureToolsWidthNumericUpDown.Size = new Size(73, 19);
            PictureToolsWidthNumericUpDown.SmallImages.Images.AddRange(new ControlImage[] {
            new ControlImage("Normal", Resources.ShapesWidth_Small)});
            PictureToolsWidthNumericUpDown.TabIndex = 2;
            PictureToolsWidthNumericUpDown.TextEditorWidth = 50;
            PictureToolsSizeGroup.SetVerticallyDistributed(PictureToolsWidthNumericUpDown, true);
            // 
            // popupMenu19
            // 
            popupMenu19.Size = new Size(100, 100);
            // 
            // OpenButton
            // 
            OpenButton.Id = "158e86bf-ed85-45b9-8787-13f01d81c92d";
            OpenButton.Location = new Point(0, 0);
            OpenButton.Name = "OpenButton";
            OpenButton.Size = new Size(0, 0);
            OpenButton.TabIndex = 0;
            // 
            // SaveButton
            // 
            SaveButton.Id = "979fbce2-8dd7-4dbc-984e-964a51ab842e";
            SaveButton.Location = new Point(0, 0);
            SaveButton.Name = "SaveButton";
            SaveButton.Size = new Size(0, 0);
            SaveButton.TabIndex = 0;
            // 
            // SaveAsButton
            // 
            SaveAsButton.Id = "66a34248-be3c-4dc5-9eae-e23c10489832";
            SaveAsButton.Location = new Point(0, 0);
            SaveAsButton.Name = "SaveAsButton";
            SaveAsButton.Size = new Size(0, 0);
            SaveAsButton.TabIndex = 0;
            // 
            // PrintDropDown
            // 
            PrintDropDown.Id = "7a51e52f-2f67-48c6-b162-98158fceebb4";
            PrintDropDown.Location = new Point(0, 0);
            PrintDropDown.Name = "PrintDropDown";
            PrintDropDown.Size = new Size(0, 0);
            PrintDropDown.TabIndex = 0;
            // 
            // popupMenu20
            // 
            popupMenu20.Items.AddRange(new Control[] {
            PrintButton,
            QuickPrint,
            PrintPreviewButton});
            popupMenu20.PlacementMode = PopupPlacementMode.Bottom;
            popupMenu20.Size = new Size(100, 100);
            // 
            // PrintButton
            // 
            PrintButton.CommandName = "Print";
            PrintButton.Id = "1904aea1-b4de-4d0e-9ead-376c57ee30a4";
            PrintButton.KeyTip = "P";
            PrintButton.Location = new Point(2, 2);
            PrintButton.Margin = new Padding(0);
            PrintButton.Name = "PrintButton";
            PrintButton.Size = new Size(121, 21);
            PrintButton.TabIndex = 3;
            PrintButton.Text = "Print";
            // 
            // QuickPrint
            // 
            QuickPrint.CommandName = "QuickPrint";
            QuickPrint.Id = "07609fa9-adce-42c8-84bc-88778ede3ec5";
            QuickPrint.KeyTip = "Q";
            QuickPrint.Location = new Point(2, 23);
            QuickPrint.Margin = new Padding(0);
            QuickPrint.Name = "QuickPrint";
            QuickPrint.Size = new Size(121, 21);
            QuickPrint.TabIndex = 4;
            QuickPrint.Text = "Quick Print";
            // 
            // PrintPreviewButton
            // 
            PrintPreviewButton.CommandName = "PrintPreview";
            PrintPreviewButton.Id = "44b9965f-abe5-49c3-a405-e65e504a446e";
            PrintPreviewButton.KeyTip = "V";
            PrintPreviewButton.Location = new Point(2, 44);
            PrintPreviewButton.Margin = new Padding(0);
            PrintPreviewButton.Name = "PrintPreviewButton";
            PrintPreviewButton.Size = new Size(121, 21);
            PrintPreviewButton.TabIndex = 5;
            PrintPreviewButton.Text = "Print Preview";
            // 
            // CloseButton
            // 
            CloseButton.Id = "59a5e463-5e73-4677-93b1-079641f77388";
            CloseButton.Location = new Point(0, 0);
            CloseButton.Name = "CloseButton";
            CloseButton.Size = new Size(0, 0);
            CloseButton.TabIndex = 0;
            // 
            // FormControlsPanel
            // 
            FormControlsPanel.Controls.Add(FormControlsHorizontalLayoutPanel);
            FormControlsPanel.Dock = DockStyle.Top;
            FormControlsPanel.Id = "9a9ac580-5b60-465c-93b4-b44d4508a638";
            FormControlsPanel.Location = new Point(0, 144);
            FormControlsPanel.Name = "FormControlsPanel";
            FormControlsPanel.Size = new Size(922, 33);
            FormControlsPanel.TabIndex = 4;
            // 
            // FormControlsHorizontalLayoutPanel
            // 
            FormControlsHorizontalLayoutPanel.Controls.Add(VisualThemeComboBox);
            FormControlsHorizontalLayoutPanel.Controls.Add(FrameOptionsComboBox);
            FormControlsHorizontalLayoutPanel.Controls.Add(ApplicationButtonStyleComboBox);
            FormControlsHorizontalLayoutPanel.Controls.Add(ShowContextualTabsCheckBox);
            FormControlsHorizontalLayoutPanel.Controls.Add(RTLCheckBox);
            FormControlsHorizontalLayoutPanel.Dock = DockStyle.Fill;
            FormControlsHorizontalLayoutPanel.Id = "b288ef97-da8e-4746-878f-2ea378fffe87";
            FormControlsHorizontalLayoutPanel.Location = new Point(0, 0);
            FormControlsHorizontalLayoutPanel.Name = "FormControlsHorizontalLayoutPanel";
            FormControlsHorizontalLayoutPanel.Size = new Size(922, 33);
            FormControlsHorizontalLayoutPanel.TabIndex = 0;
            // 
            // VisualThemeComboBox
            // 
            VisualThemeComboBox.BackColor = SystemColors.Window;
            VisualThemeComboBox.DisplayMember = "Name";
            VisualThemeComboBox.DrawMode = DrawMode.Normal;
            VisualThemeComboBox.DroppedDown = false;
            VisualThemeComboBox.Editable = false;
            VisualThemeComboBox.FormatInfo = null;
            VisualThemeComboBox.FormatString = "";
            VisualThemeComboBox.FormattingEnabled = true;
            VisualThemeComboBox.Id = "49208c07-e06a-49c1-b497-eea774c7c4e1";
            VisualThemeComboBox.InformativenessFixedLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithImageAndLabel";
            VisualThemeComboBox.ItemHeight = 20;
            VisualThemeComboBox.ItemImagePropertyName = "Image";
            VisualThemeComboBox.LabelText = "Visual Theme";
            VisualThemeComboBox.Location = new Point(3, 4);
            VisualThemeComboBox.Margin = new Padding(3, 4, 3, 5);
            VisualThemeComboBox.Name = "VisualThemeComboBox";
            VisualThemeComboBox.SelectedItemImageSize = new Size(16, 16);
            VisualThemeComboBox.Size = new Size(219, 24);
            VisualThemeComboBox.Sorted = false;
            VisualThemeComboBox.TabIndex = 5;
            VisualThemeComboBox.TextEditorWidth = 114;
            // 
            // FrameOptionsComboBox
            // 
            FrameOptionsComboBox.BackColor = SystemColors.Window;
            FrameOptionsComboBox.DrawMode = DrawMode.Normal;
            FrameOptionsComboBox.DroppedDown = false;
            FrameOptionsComboBox.Editable = false;
            FrameOptionsComboBox.FormatInfo = null;
            FrameOptionsComboBox.FormatString = "";
            FrameOptionsComboBox.FormattingEnabled = true;
            FrameOptionsComboBox.Id = "2cfb0830-22d0-44f6-a769-a3aa05aa0c17";
            FrameOptionsComboBox.InformativenessFixedLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithImageAndLabel";
            FrameOptionsComboBox.LabelText = "Frame Options";
            FrameOptionsComboBox.Location = new Point(228, 4);
            FrameOptionsComboBox.Margin = new Padding(3, 4, 3, 5);
            FrameOptionsComboBox.Name = "FrameOptionsComboBox";
            FrameOptionsComboBox.SelectedItemImageSize = new Size(0, 16);
            FrameOptionsComboBox.Size = new Size(187, 24);
            FrameOptionsComboBox.Sorted = false;
            FrameOptionsComboBox.TabIndex = 7;
            FrameOptionsComboBox.TextEditorWidth = 97;
            // 
            // ApplicationButtonStyleComboBox
            // 
            ApplicationButtonStyleComboBox.DrawMode = DrawMode.Normal;
            ApplicationButtonStyleComboBox.DroppedDown = false;
            ApplicationButtonStyleComboBox.Editable = false;
            ApplicationButtonStyleComboBox.FormatInfo = null;
            ApplicationButtonStyleComboBox.FormatString = "";
            ApplicationButtonStyleComboBox.FormattingEnabled = false;
            ApplicationButtonStyleComboBox.Id = "829b74a0-12b7-401c-a05d-16b55dde70e9";
            ApplicationButtonStyleComboBox.InformativenessFixedLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
            ApplicationButtonStyleComboBox.ItemHeight = 18;
            ApplicationButtonStyleComboBox.ItemImagePropertyName = "Image";
            ApplicationButtonStyleComboBox.LabelText = "Application Button Style";
            ApplicationButtonStyleComboBox.Location = new Point(421, 4);
            ApplicationButtonStyleComboBox.Margin = new Padding(3, 4, 3, 5);
            ApplicationButtonStyleComboBox.Name = "ApplicationButtonStyleComboBox";
            ApplicationButtonStyleComboBox.SelectedItemImageSize = new Size(16, 16);
            ApplicationButtonStyleComboBox.Size = new Size(227, 24);
            ApplicationButtonStyleComboBox.Sorted = false;
            ApplicationButtonStyleComboBox.TabIndex = 10;
            ApplicationButtonStyleComboBox.TextEditorWidth = 74;
            // 
            // ShowContextualTabsCheckBox
            // 
            ShowContextualTabsCheckBox.Checked = true;
            ShowContextualTabsCheckBox.CheckState = CheckState.Checked;
            ShowContextualTabsCheckBox.Id = "a9ff59d2-3818-4470-aa17-a4a650f801fc";
            ShowContextualTabsCheckBox.Location = new Point(656, 4);
            ShowContextualTabsCheckBox.Margin = new Padding(5, 4, 3, 5);
            ShowContextualTabsCheckBox.Name = "ShowContextualTabsCheckBox";
            ShowContextualTabsCheckBox.Size = new Size(137, 23);
            ShowContextualTabsCheckBox.TabIndex = 8;
            ShowContextualTabsCheckBox.Text = "Show Contextual Tabs";
            ShowContextualTabsCheckBox.CheckedChanged += new EventHandler(ShowContextualTabsCheckBox_CheckedChanged);
            // 
            // RTLCheckBox
            // 
            RTLCheckBox.Id = "e645f602-e36c-470b-b8f6-ebef8e95c3e7";
            RTLCheckBox.Location = new Point(799, 4);
            RTLCheckBox.Margin = new Padding(3, 4, 3, 5);
            RTLCheckBox.Name = "RTLCheckBox";
            RTLCheckBox.Size = new Size(100, 23);
            RTLCheckBox.TabIndex = 9;
            RTLCheckBox.Text = "Right To Left";
            RTLCheckBox.CheckedChanged += new EventHandler(RTLCheckBox_CheckedChanged);
            // 
            // StatusBar
            // 
            StatusBar.Controls.Add(statusBarNotificationsArea1);
            StatusBar.Controls.Add(statusBarControlsArea1);
            StatusBar.ControlsArea = statusBarControlsArea1;
            StatusBar.Dock = DockStyle.Bottom;
            StatusBar.Id = "2b97e143-8218-4417-8375-2ed5fba6ed13";
            StatusBar.Location = new Point(0, 706);
            StatusBar.Name = "StatusBar";
            StatusBar.NotificationsArea = statusBarNotificationsArea1;
            StatusBar.Size = new Size(922, 22);
            StatusBar.TabIndex = 5;
            StatusBar.Text = "statusBar1";
            // 
            // statusBarNotificationsArea1
            // 
            statusBarNotificationsArea1.AutoSize = true;
            statusBarNotificationsArea1.Controls.Add(statusBarPane2);
            statusBarNotificationsArea1.Controls.Add(statusBarPane3);
            statusBarNotificationsArea1.Controls.Add(statusBarPane4);
            statusBarNotificationsArea1.Controls.Add(statusBarPane5);
            statusBarNotificationsArea1.Controls.Add(statusBarPane6);
            statusBarNotificationsArea1.Dock = DockStyle.Fill;
            statusBarNotificationsArea1.Id = "a3727d3b-52fb-4ca6-8b6b-8ef75f42fb3c";
            statusBarNotificationsArea1.Location = new Point(0, 0);
            statusBarNotificationsArea1.MaximumSize = new Size(0, 22);
            statusBarNotificationsArea1.MinimumSize = new Size(0, 22);
            statusBarNotificationsArea1.Name = "statusBarNotificationsArea1";
            statusBarNotificationsArea1.Size = new Size(709, 22);
            statusBarNotificationsArea1.TabIndex = 1;
            // 
            // statusBarPane2
            // 
            statusBarPane2.AutoSize = true;
            statusBarPane2.Controls.Add(PageIndicatorButton);
        }
    }
}
