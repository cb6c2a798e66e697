/*
 * Fills the picture shape gallery, then sets up the picture border and picture effects drop-downs,
 * their popup menus and the galleries inside them.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Diagnostics;
using System.Drawing;

using Elegant.Ui.Samples.RibbonUISample.Properties;

namespace Elegant.Ui.Samples.RibbonUISample
{
    /// <summary>
    /// Provides main window of RibbonUISample.
    /// </summary>
    public partial class MainForm : Form
    {
        /// <summary>
        /// Some shape images are reused across categories, so the same image can appear under
        /// several category names.
        /// </summary>
        private void InitializeComponentPart3()
        {
            PictureShapeGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes1_Small, null, "Text Box", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes2_Small, null, "Line", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes3_Small, null, "Arrow", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes4_Small, null, "Rectangle", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes5_Small, null, "Oval", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes6_Small, null, "Rounded Rectangle", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes7_Small, null, "Isosceles Triangle", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes8_Small, null, "Elbow Connector", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes9_Small, null, "Elbow Arrow Connector", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes10_Small, null, "Right Arrow", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes11_Small, null, "Down Arrow", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes12_Small, null, "Freeform", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes13_Small, null, "Scribble", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes14_Small, null, "Arc", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes15_Small, null, "Curve", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes16_Small, null, "Left Brace", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes17_Small, null, "Right Brace", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes18_Small, null, "5-Point Star", "Recently Used Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes2_Small, null, "Line", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes3_Small, null, "Arrow", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Lines1_Small, null, "Double Arrow", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes8_Small, null, "Elbow Connector", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes9_Small, null, "Elbow Arrow Connector", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Lines2_Small, null, "Elbow Double-Arrow Connector", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Lines3_Small, null, "Curved Connector", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Lines4_Small, null, "Curved Arrow Connector", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Lines5_Small, null, "Curved Double-Arrow Connector", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes15_Small, null, "Curve", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes12_Small, null, "Freeform", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes13_Small, null, "Scribble", "Lines"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes1_Small, null, "Text Box", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes4_Small, null, "Rectangle", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes1_Small, null, "Parallelogram", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes2_Small, null, "Trapezoid", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes3_Small, null, "Diamond", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes6_Small, null, "Rounded Rectangle", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes4_Small, null, "Octagon", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes7_Small, null, "Isosceles Triangle", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes5_Small, null, "Right Triangle", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes5_Small, null, "Oval", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes6_Small, null, "Hexagon", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes7_Small, null, "Cross", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes8_Small, null, "Regular Pentagon", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes9_Small, null, "Can", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes10_Small, null, "Cube", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes11_Small, null, "Bevel", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes12_Small, null, "Folded Corner", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes13_Small, null, "Smiley Face", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes14_Small, null, "Donut", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes15_Small, null, "\"No\" Symbol", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes16_Small, null, "Block Arc", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes17_Small, null, "Heart", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes18_Small, null, "Lightning Bolt", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes19_Small, null, "Sun", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes20_Small, null, "Moon", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes14_Small, null, "Arc", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes21_Small, null, "Double Bracket", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes22_Small, null, "Double Brace", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes23_Small, null, "Plaque", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes24_Small, null, "Left Bracket", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes25_Small, null, "Right Bracket", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes16_Small, null, "Left Brace", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes17_Small, null, "Right Brace", "Basic Shapes"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows1_Small, null, "Right Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows2_Small, null, "Left Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows3_Small, null, "Up Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows4_Small, null, "Down Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows5_Small, null, "Left-Right Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows6_Small, null, "Up-Down Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows7_Small, null, "Quad Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows8_Small, null, "Left-Right-Up Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows9_Small, null, "Bent Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows10_Small, null, "U-Turn Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows11_Small, null, "Left-Up Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows12_Small, null, "Bent-Up Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows24_Small, null, "Curved Right Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows23_Small, null, "Curved Left Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows22_Small, null, "Curved Up Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows21_Small, null, "Curved Down Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows20_Small, null, "Striped Right Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows19_Small, null, "Notched Right Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows18_Small, null, "Pentagon", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows17_Small, null, "Chevron", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows16_Small, null, "Right Arrow Callout", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows15_Small, null, "Down Arrow Callout", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows14_Small, null, "Left Arrow Callout", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows13_Small, null, "Up Arrow Callout", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows25_Small, null, "Left-Right Arrow Callout", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows26_Small, null, "Quad Arrow Callout", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BlockArrows27_Small, null, "Circular Arrow", "Block Arrows"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes4_Small, null, "Flowchart: Process", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart1_Small, null, "Flowchart: Alternate Process", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart2_Small, null, "Flowchart: Decision", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes1_Small, null, "Flowchart: Data", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart3_Small, null, "Flowchart: Predefined Process", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart4_Small, null, "Flowchart: Internal Storage", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart5_Small, null, "Flowchart: Document", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart6_Small, null, "Flowchart: Multidocument", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart7_Small, null, "Flowchart: Terminator", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart8_Small, null, "Flowchart: Preparation", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart9_Small, null, "Flowchart: Manual Input", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.BasicShapes2_Small, null, "Flowchart: Manual Operation", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart21_Small, null, "Flowchart: Connector", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart20_Small, null, "Flowchart: Off-page Connector", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart19_Small, null, "Flowchart: Card", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart18_Small, null, "Flowchart: Punched Tape", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart17_Small, null, "Flowchart: Summing Junction", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart16_Small, null, "Flowchart: Or", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart15_Small, null, "Flowchart: Collate", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart14_Small, null, "Flowchart: Sort", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart13_Small, null, "Flowchart: Extract", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart12_Small, null, "Flowchart: Merge", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart11_Small, null, "Flowchart: Stored Data", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart10_Small, null, "Flowchart: Delay", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart22_Small, null, "Flowchart: Sequential Access Storage", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart23_Small, null, "Flowchart: Magnetic Disk", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart24_Small, null, "Flowchart: Direct Access Storage", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Flowchart25_Small, null, "Flowchart: Display", "Flowchart"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts1_Small, null, "Rectangular Callout", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts2_Small, null, "Rounded Rectangular Callout", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts3_Small, null, "Oval Callout", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts4_Small, null, "Cloud Callout", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts5_Small, null, "Line Callout 1", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts6_Small, null, "Line Callout 2", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts7_Small, null, "Line Callout 3", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts8_Small, null, "Line Callout 4", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts9_Small, null, "Line Callout 1 (Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts10_Small, null, "Line Callout 2 (Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts11_Small, null, "Line Callout 3 (Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts12_Small, null, "Line Callout 4 (Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts20_Small, null, "Line Callout 1 (No Border)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts19_Small, null, "Line Callout 2 (No Border)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts18_Small, null, "Line Callout 3 (No Border)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts17_Small, null, "Line Callout 4 (No Border)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts16_Small, null, "Line Callout 1 (Border and Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts15_Small, null, "Line Callout 2 (Border and Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts14_Small, null, "Line Callout 3 (Border and Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Callouts13_Small, null, "Line Callout 4 (Border and Accent Bar)", "Callouts"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners1_Small, null, "Explosion 1", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners2_Small, null, "Explosion 2", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners3_Small, null, "4-Point Star", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.RecentlyUsedShapes18_Small, null, "5-Point Star", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners4_Small, null, "8-Point Star", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners5_Small, null, "16-Point Star", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners6_Small, null, "24-Point Star", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners7_Small, null, "32-Point Star", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners8_Small, null, "Up Ribbon", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners9_Small, null, "Down Ribbon", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners10_Small, null, "Curved Up Ribbon", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners11_Small, null, "Curved Down Ribbon", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners15_Small, null, "Vertical Scroll", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners14_Small, null, "Horizontal Scroll", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners13_Small, null, "Wave", "Stars and Banners"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.StarsAndBanners12_Small, null, "Double Wave", "Stars and Banners")});
            this.PictureShapeGallery.KeyTip = "I";
            this.PictureShapeGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Shapes_Large)});
            this.PictureToolsPictureStylesGroup.SetLayoutGroupName(this.PictureShapeGallery, "PictureStyles");
            this.PictureShapeGallery.Location = new System.Drawing.Point(345, 2);
            this.PictureShapeGallery.MaximumItemsInRowCount = 12;
            this.PictureShapeGallery.MinimumItemsInRowCount = 12;
            this.PictureShapeGallery.Name = "PictureShapeGallery";
            this.PictureShapeGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Under;
            this.PictureShapeGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.PictureShapeGallery.PopupMinimumItemsInRowCount = 12;
            this.PictureShapeGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Vertically;
            this.PictureShapeGallery.ScreenTip.Caption = "Picture Shape";
            this.PictureShapeGallery.ScreenTip.Text = "Change the shape of the drawing, preserving all the formatting.";
            this.PictureShapeGallery.Size = new System.Drawing.Size(84, 0);
            this.PictureShapeGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Shapes_Small)});
            this.PictureShapeGallery.TabIndex = 3;
            this.PictureShapeGallery.Text = "Picture Shape";
            // 
            // PictureBorderSplitButton
            // 
            this.PictureBorderSplitButton.ButtonScreenTip.Caption = "Picture Border";
            this.PictureBorderSplitButton.ButtonScreenTip.Text = "Specify the color, width, and line style for the outline of the selected shape." +
                "";
            this.PictureBorderSplitButton.CommandName = "PictureBorders";
            this.PictureBorderSplitButton.DropDownKeyTip = "SO";
            this.PictureBorderSplitButton.DropDownScreenTip.Caption = "Picture Border";
            this.PictureBorderSplitButton.DropDownScreenTip.Text = "Specify the color, width, and line style for the outline of the selected shape." +
                "";
            this.PictureBorderSplitButton.Id = "6a435815-2780-49fc-b5a1-2bc28274a95d";
            this.PictureBorderSplitButton.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.PictureToolsPictureStylesGroup.SetLayoutGroupName(this.PictureBorderSplitButton, "PictureStyles");
            this.PictureBorderSplitButton.Location = new System.Drawing.Point(431, 2);
            this.PictureBorderSplitButton.Name = "PictureBorderSplitButton";
            this.PictureBorderSplitButton.Popup = this.popupMenu7;
            this.PictureBorderSplitButton.Size = new System.Drawing.Size(87, 0);
            this.PictureBorderSplitButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureBorder_Small)});
            this.PictureBorderSplitButton.TabIndex = 4;
            this.PictureBorderSplitButton.Text = "Picture Border";
            this.popupMenu7.Items.AddRange(new System.Windows.Forms.Control[] {
            this.MoreOutlineColorsButton,
            this.WeightOfPictureBorderButton,
            this.DashesButton});
            this.popupMenu7.PlacementMode = Elegant.Ui.PopupPlacementMode.Under;
            this.popupMenu7.Size = new System.Drawing.Size(100, 100);
            // 
            // MoreOutlineColorsButton
            // 
            this.MoreOutlineColorsButton.CommandName = "MoreOutlineColors";
            this.MoreOutlineColorsButton.Id = "884b4141-3fb7-419e-a5df-cf9e41fe077a";
            this.MoreOutlineColorsButton.KeyTip = "M";
            this.MoreOutlineColorsButton.Location = new System.Drawing.Point(2, 2);
            this.MoreOutlineColorsButton.Name = "MoreOutlineColorsButton";
            this.MoreOutlineColorsButton.Size = new System.Drawing.Size(165, 21);
            this.MoreOutlineColorsButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.MoreVariations_Small)});
            this.MoreOutlineColorsButton.TabIndex = 3;
            this.MoreOutlineColorsButton.Text = "&More Outline Colors...";
            // 
            // WeightOfPictureBorderButton
            // 
            this.WeightOfPictureBorderButton.CommandName = "Weight";
            this.WeightOfPictureBorderButton.Id = "68cbe943-5fc2-4c2c-947c-645e8585d745";
            this.WeightOfPictureBorderButton.KeyTip = "W";
            this.WeightOfPictureBorderButton.Location = new System.Drawing.Point(2, 23);
            this.WeightOfPictureBorderButton.Name = "WeightOfPictureBorderButton";
            this.WeightOfPictureBorderButton.Size = new System.Drawing.Size(165, 21);
            this.WeightOfPictureBorderButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.WeightOfPictureBoreder_Small)});
            this.WeightOfPictureBorderButton.TabIndex = 4;
            this.WeightOfPictureBorderButton.Text = "&Weight";
            // 
            // DashesButton
            // 
            this.DashesButton.CommandName = "Dashes";
            this.DashesButton.Id = "ac88c91a-481e-4e3b-a8ad-c8da4e360a71";
            this.DashesButton.KeyTip = "S";
            this.DashesButton.Location = new System.Drawing.Point(2, 44);
            this.DashesButton.Name = "DashesButton";
            this.DashesButton.Size = new System.Drawing.Size(165, 21);
            this.DashesButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.DashesOfPictureBorder_Small)});
            this.DashesButton.TabIndex = 5;
            this.DashesButton.Text = "Da&shes";
            // 
            // PictureEffectsDropDown
            // 
            this.PictureEffectsDropDown.CommandName = "PictureEffects";
            this.PictureEffectsDropDown.Id = "fb6f0447-b1aa-46ba-9931-2b06ad86e5ad";
            this.PictureEffectsDropDown.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
            this.PictureEffectsDropDown.KeyTip = "F";
            this.PictureToolsPictureStylesGroup.SetLayoutGroupName(this.PictureEffectsDropDown, "PictureStyles");
            this.PictureEffectsDropDown.Location = new System.Drawing.Point(520, 2);
            this.PictureEffectsDropDown.Name = "PictureEffectsDropDown";
            this.PictureEffectsDropDown.Popup = this.popupMenu16;
            this.PictureEffectsDropDown.ScreenTip.Caption = "Picture Effects";
            this.PictureEffectsDropDown.ScreenTip.Text = "Apply a visual effect to the picture, such as a shadow, glow, reflection, or 3-D" +
                " rotation.";
            this.PictureEffectsDropDown.Size = new System.Drawing.Size(86, 0);
            this.PictureEffectsDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureEffects_Small)});
            this.PictureEffectsDropDown.TabIndex = 5;
            this.PictureEffectsDropDown.Text = "Picture Effects";
            this.popupMenu16.Items.AddRange(new System.Windows.Forms.Control[] {
            this.PresetGallery,
            this.separator10,
            this.ShadowGallery,
            this.ReflectionGallery,
            this.GlowGallery,
            this.SoftEdgesGallery,
            this.BevelGallery,
            this.ThreeDRotationGallery});
            this.popupMenu16.PlacementMode = Elegant.Ui.PopupPlacementMode.Under;
            this.popupMenu16.Size = new System.Drawing.Size(100, 100);
            // 
            // PresetGallery
            // 
            this.PresetGallery.CommandName = "Preset";
            this.PresetGallery.Id = "6cbfa79a-b46a-4e71-b68a-1d2f2a22536f";
            this.PresetGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("No Presets", "No Presets", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Presets", "Presets", false, true, null)});
            this.PresetGallery.ItemContentBackgroundColor = System.Drawing.Color.Transparent;
            this.PresetGallery.ItemHeight = 58;
            this.PresetGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.None_Large, null, "None", "No Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset1_Large, null, "Preset 1", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset2_Large, null, "Preset 2", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset3_Large, null, "Preset 3", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset4_Large, null, "Preset 4", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset5_Large, null, "Preset 5", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset6_Large, null, "Preset 6", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset7_Large, null, "Preset 7", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset8_Large, null, "Preset 8", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset9_Large, null, "Preset 9", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset10_Large, null, "Preset 10", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset11_Large, null, "Preset 11", "Presets"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset12_Large, null, "Preset 12", "Presets")});
            this.PresetGallery.ItemWidth = 58;
            this.PresetGallery.KeyTip = "P";
            this.PresetGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Preset_Large)});
            this.PresetGallery.Location = new System.Drawing.Point(2, 2);
            this.PresetGallery.Margin = new System.Windows.Forms.Padding(0);
            this.PresetGallery.Name = "PresetGallery";
            this.PresetGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ThreeDOptionsButton});
            this.PresetGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
            this.PresetGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.PresetGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
            this.PresetGallery.Size = new System.Drawing.Size(149, 34);
            this.PresetGallery.TabIndex = 3;
            this.PresetGallery.Text = "&Preset";
            // 
            // ThreeDOptionsButton
            // 
            this.ThreeDOptionsButton.CommandName = "ThreeDOptions";
            this.ThreeDOptionsButton.Id = "a6395c07-3213-4cb8-a4e0-fc9b39cf89d2";
            this.ThreeDOptionsButton.KeyTip = "O";
            this.ThreeDOptionsButton.Location = new System.Drawing.Point(0, 0);
            this.ThreeDOptionsButton.Name = "ThreeDOptionsButton";
            this.ThreeDOptionsButton.Size = new System.Drawing.Size(0, 23);
            this.ThreeDOptionsButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.PictureCorrectionsOptions)});
            this.ThreeDOptionsButton.TabIndex = 3;
            this.ThreeDOptionsButton.Text = "3-D &Options...";
            // 
            // separator10
            // 
            this.separator10.Id = "9236422d-f1f1-47dc-b794-fbd1fb66d482";
            this.separator10.Location = new System.Drawing.Point(2, 36);
            this.separator10.Name = "separator10";
            this.separator10.Orientation = Elegant.Ui.SeparatorOrientation.Vertical;
            this.separator10.Size = new System.Drawing.Size(149, 5);
            this.separator10.TabIndex = 4;
            this.separator10.Text = "separator10";
            // 
            // ShadowGallery
            // 
            this.ShadowGallery.CommandName = "Shadow";
            this.ShadowGallery.Id = "def776b6-a252-41a8-93cb-6c70c848bb22";
            this.ShadowGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("No Shadow", "No Shadow", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Outer", "Outer", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Inner", "Inner", false, true, null)});
            this.ShadowGallery.ItemHeight = 58;
            this.ShadowGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoShadow_Large, null, "No Shadow", "No Shadow"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetDiagonalBottomRight_Large, null, "Offset Diagonal Bottom Right", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetBottom_Large, null, "Offset Bottom", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetDiagonalBottomLeft_Large, null, "Offset Diagonal Bottom Left", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetRight_Large, null, "Offset Right", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetCenter_Large, null, "Offset Center", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetLeft_Large, null, "Offset Left", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetDiagonalTopRight_Large, null, "Offset Diagonal Top Right", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetTop_Large, null, "Offset Top", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.OffsetDiagonalTopLeft_Large, null, "Offset Diagonal Top Left", "Outer"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideDiagonalTopLeft_Large, null, "Inside Diagonal Top Left", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideTop_Large, null, "Inside Top", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideDiagonalTopRight_Large, null, "Inside Diagonal Top Right", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideLeft_Large, null, "Inside Left", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideCenter_Large, null, "Inside Center", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideRight_Large, null, "Inside Right", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideDiagonalBottomLeft_Large, null, "Inside Diagonal Bottom Left", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideBottom_Large, null, "Inside Bottom", "Inner"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsideDiagonalBottomRight_Large, null, "Inside Diagonal Bottom Right", "Inner")});
            this.ShadowGallery.ItemWidth = 58;
            this.ShadowGallery.KeyTip = "S";
            this.ShadowGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Shadow_Large)});
            this.ShadowGallery.Location = new System.Drawing.Point(2, 41);
            this.ShadowGallery.Margin = new System.Windows.Forms.Padding(0);
            this.ShadowGallery.Name = "ShadowGallery";
            this.ShadowGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
            this.ShadowOptionsButton});
            this.ShadowGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
            this.ShadowGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.ShadowGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
            this.ShadowGallery.Size = new System.Drawing.Size(149, 34);
            this.ShadowGallery.TabIndex = 5;
            this.ShadowGallery.Text = "&Shadow";
            // 
            // ShadowOptionsButton
            // 
            this.ShadowOptionsButton.CommandName = "ShadowOptions";
            this.ShadowOptionsButton.Id = "77af305e-9cac-4ede-af78-442dc3357b7a";
            this.ShadowOptionsButton.KeyTip = "S";
            this.ShadowOptionsButton.Location = new System.Drawing.Point(0, 0);
            this.ShadowOptionsButton.Name = "ShadowOptionsButton";
            this.ShadowOptionsButton.Size = new System.Drawing.Size(0, 23);
            this.ShadowOptionsButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ShadowOptions_Small)});
            this.ShadowOptionsButton.TabIndex = 3;
            this.ShadowOptionsButton.Text = "&Shadow Options...";
            // 
            // ReflectionGallery
            // 
            this.ReflectionGallery.CommandName = "Reflection";
            this.ReflectionGallery.Id = "b559afe5-0c48-40cb-8d34-f69e98c0f596";
            this.ReflectionGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("No Reflection", "No Reflection", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Reflection Variations", "Reflection Variations", false, true, null)});
            this.ReflectionGallery.ItemHeight = 58;
            this.ReflectionGallery.Items.AddRange(new object[] {
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NoReflection_Large, null, "No Reflection", "No Reflection"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TightReflectionToughing_Large, null, "Tight Reflection, touching", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.HalfReflectionToughing_Large, null, "Half Reflection, touching", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FullReflectionToughing_Large, null, "Full Reflection, touching", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TightReflection4PtOffset_Large, null, "Tight Reflection, 4 pt offset", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.HalfReflection4PtOffset_Large, null, "Half Reflection, 4 pt offset", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FullReflection4PtOffset_Large, null, "Full Reflection, 4 pt offset", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TightReflection8PtOffset_Large, null, "Tight Reflection, 8 pt offset", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.HalfReflection8PtOffset_Large, null, "Half Reflection, 8 pt offset", "Reflection Variations"),
            new Elegant.Ui.GalleryItem(global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.FullReflection8PtOffset_Large, null, "Full Reflection, 8 pt offset", "Reflection Variations")});
            this.ReflectionGallery.ItemWidth = 58;
            this.ReflectionGallery.KeyTip = "R";
            this.ReflectionGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Reflection_Large)});
            this.ReflectionGallery.Location = new System.Drawing.Point(2, 75);
            this.ReflectionGallery.Margin = new System.Windows.Forms.Padding(0);
            this.ReflectionGallery.Name = "ReflectionGallery";
            this.ReflectionGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
            this.ReflectionGallery.Popup.Size = new System.Drawing.Size(100, 100);
            this.ReflectionGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.Both;
            this.ReflectionGallery.Size = new System.Drawing.Size(149, 34);
            this.ReflectionGallery.TabIndex = 6;
            this.ReflectionGallery.Text = "&Reflection";
            // 
            // GlowGallery
            // 
            this.GlowGallery.CommandName = "Glow";
            this.GlowGallery.Id = "d60ec9d1-c6bd-4db0-aa02-77e244284c23";
            this.GlowGallery.ItemCategories.AddRange(new Elegant.Ui.GalleryItemCategory[] {
            new Elegant.Ui.GalleryItemCategory("No Glow", "No Glow", false, true, null),
            new Elegant.Ui.GalleryItemCategory("Glow Variations", "Glow Variations", false, true, null)});
            this.GlowGallery.ItemHeight = 58;
        }
    }
}
