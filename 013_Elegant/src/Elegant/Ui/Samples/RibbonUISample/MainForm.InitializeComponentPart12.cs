/*
 * Sets up the Shapes gallery, then the Pages, Tables, Illustrations and Text ribbon groups with
 * their buttons and popup menus.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Text;
using System.Windows.Forms;
using Elegant.Ui;
namespace Elegant.Ui.Samples.RibbonUISample {
	public partial class MainForm : Form {
		private void InitializeComponentPart12() {
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
			//
			// ShapesGallery
			//
			this.ShapesGallery.Items.AddRange(new object[] {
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
			this.ShapesGallery.KeyTip = "SHO";
			this.ShapesGallery.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Shapes_Large)});
			this.ShapesGallery.Location = new System.Drawing.Point(48, 2);
			this.ShapesGallery.MaximumItemsInRowCount = 12;
			this.ShapesGallery.MinimumItemsInRowCount = 12;
			this.ShapesGallery.Name = "ShapesGallery";
			this.ShapesGallery.Popup.Items.AddRange(new System.Windows.Forms.Control[] {
			this.NewDrawingCanvasButton});
			this.ShapesGallery.Popup.PlacementMode = Elegant.Ui.PopupPlacementMode.RightCenter;
			this.ShapesGallery.Popup.Size = new System.Drawing.Size(100, 100);
			this.ShapesGallery.PopupMinimumItemsInRowCount = 12;
			this.ShapesGallery.PopupResizeMode = Elegant.Ui.GalleryPopupResizeMode.VerticalAndHorizontal;
			this.ShapesGallery.ScreenTip.Caption = "Shapes";
			this.ShapesGallery.ScreenTip.Text = "Insert ready-made shapes, such as rectangles and circles, arrows, lines, flowchart symbols, and callouts.";
			this.ShapesGallery.Size = new System.Drawing.Size(42, 0);
			this.ShapesGallery.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Shapes_Small)});
			this.ShapesGallery.TabIndex = 2;
			this.ShapesGallery.Text = "Shapes";
			//
			// NewDrawingCanvasButton
			//
			this.NewDrawingCanvasButton.Id = "b0598f70-45cc-4f88-8f61-dab2702a9e39";
			this.NewDrawingCanvasButton.KeyTip = "N";
			this.NewDrawingCanvasButton.Location = new System.Drawing.Point(0, 0);
			this.NewDrawingCanvasButton.Name = "NewDrawingCanvasButton";
			this.NewDrawingCanvasButton.Size = new System.Drawing.Size(0, 23);
			this.NewDrawingCanvasButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.NewDrawingCanvas_Small)});
			this.NewDrawingCanvasButton.TabIndex = 8;
			this.NewDrawingCanvasButton.Text = "&New Drawing Canvas";
			//
			// PagesRibbonGroup
			//
			this.PagesRibbonGroup.Controls.Add(this.CoverPageDropDown);
			this.PagesRibbonGroup.Controls.Add(this.BlankBageButton);
			this.PagesRibbonGroup.Controls.Add(this.PageBrakeButton);
			this.PagesRibbonGroup.DialogLauncherButtonVisible = false;
			this.PagesRibbonGroup.Id = "1e49640f-8d59-4fca-9290-75ef52336baa";
			this.PagesRibbonGroup.KeyTip = "ZP";
			this.PagesRibbonGroup.Location = new System.Drawing.Point(101, 3);
			this.PagesRibbonGroup.Name = "PagesRibbonGroup";
			this.PagesRibbonGroup.Size = new System.Drawing.Size(139, 0);
			this.PagesRibbonGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_COVER_PAGE_SMALL)});
			this.PagesRibbonGroup.TabIndex = 1;
			this.PagesRibbonGroup.Text = "Pages";
			//
			// CoverPageDropDown
			//
			this.CoverPageDropDown.Id = "c95a92c1-cf25-4581-9a42-ff6bcd99c4e5";
			this.CoverPageDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.CoverPageDropDown.KeyTip = "V";
			this.CoverPageDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_COVER_PAGE_LARGE)});
			this.PagesRibbonGroup.SetLayoutGroupName(this.CoverPageDropDown, "1");
			this.CoverPageDropDown.Location = new System.Drawing.Point(4, 2);
			this.CoverPageDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.CoverPageDropDown.Name = "CoverPageDropDown";
			this.CoverPageDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			this.CoverPageDropDown.Popup = this.popupMenu13;
			this.CoverPageDropDown.ScreenTip.Caption = "Cover Page";
			this.CoverPageDropDown.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.CoverPage_ScreenTip;
			this.CoverPageDropDown.ScreenTip.Text = "Insert a fully-formatted cover page.\r\n\r\nYou fill in the title, author, date, and other information.";
			this.CoverPageDropDown.Size = new System.Drawing.Size(73, 0);
			this.CoverPageDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_COVER_PAGE_SMALL)});
			this.CoverPageDropDown.TabIndex = 5;
			this.CoverPageDropDown.Text = "Cover Page";
			//
			// popupMenu13
			//
			this.popupMenu13.Items.AddRange(new System.Windows.Forms.Control[] {
			this.button32});
			this.popupMenu13.PlacementMode = Elegant.Ui.PopupPlacementMode.RightCenter;
			this.popupMenu13.Size = new System.Drawing.Size(100, 100);
			//
			// button32
			//
			this.button32.Id = "70008338-254b-45a6-8955-6d10122457b0";
			this.button32.Location = new System.Drawing.Point(2, 2);
			this.button32.Margin = new System.Windows.Forms.Padding(0);
			this.button32.Name = "button32";
			this.button32.Size = new System.Drawing.Size(138, 21);
			this.button32.TabIndex = 3;
			this.button32.Text = "Some Action";
			//
			// BlankBageButton
			//
			this.BlankBageButton.CommandName = "BlankPage";
			this.BlankBageButton.Id = "47c355b1-cadc-42bf-a5f7-bf7ad920828e";
			this.BlankBageButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.BlankBageButton.KeyTip = "NP";
			this.BlankBageButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_BLANK_PAGE_LARGE)});
			this.PagesRibbonGroup.SetLayoutGroupName(this.BlankBageButton, "1");
			this.BlankBageButton.Location = new System.Drawing.Point(79, 2);
			this.BlankBageButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.BlankBageButton.Name = "BlankBageButton";
			this.BlankBageButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.BlankBageButton.ScreenTip.Caption = "Blank Page";
			this.BlankBageButton.ScreenTip.Text = "Insert a new blank page at the cursor position.";
			this.BlankBageButton.Size = new System.Drawing.Size(64, 0);
			this.BlankBageButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_BLANK_PAGE_SMALL)});
			this.BlankBageButton.TabIndex = 6;
			this.BlankBageButton.Text = "Blank Page";
			//
			// PageBrakeButton
			//
			this.PageBrakeButton.CommandName = "PageBreak";
			this.PageBrakeButton.Id = "0086ea59-e4db-4181-ac9f-4956ed7d6d5c";
			this.PageBrakeButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.PageBrakeButton.KeyTip = "B";
			this.PageBrakeButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PAGE_BREAK_LARGE)});
			this.PagesRibbonGroup.SetLayoutGroupName(this.PageBrakeButton, "1");
			this.PageBrakeButton.Location = new System.Drawing.Point(145, 2);
			this.PageBrakeButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PageBrakeButton.Name = "PageBrakeButton";
			this.PageBrakeButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.PageBrakeButton.ScreenTip.Caption = "Page Break";
			this.PageBrakeButton.ScreenTip.Text = "Start the next page at the current position";
			this.PageBrakeButton.Size = new System.Drawing.Size(65, 0);
			this.PageBrakeButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_PAGE_BREAK_SMALL)});
			this.PageBrakeButton.TabIndex = 7;
			this.PageBrakeButton.Text = "Page Break";
			//
			// TablesGroup
			//
			this.TablesGroup.Controls.Add(this.TableDropDown);
			this.TablesGroup.DialogLauncherButtonVisible = false;
			this.TablesGroup.Id = "4795fa97-6b69-44ec-9303-00ab6f2005c3";
			this.TablesGroup.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupInformativenessLevel:Expanded";
			this.TablesGroup.KeyTip = "ZB";
			this.TablesGroup.Location = new System.Drawing.Point(242, 3);
			this.TablesGroup.Name = "TablesGroup";
			this.TablesGroup.Size = new System.Drawing.Size(51, 0);
			this.TablesGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TableSmall)});
			this.TablesGroup.TabIndex = 2;
			this.TablesGroup.Text = "Tables";
			//
			// TableDropDown
			//
			this.TableDropDown.Id = "9a3235da-d355-45f8-81dc-13c9f27524ff";
			this.TableDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.TableDropDown.KeyTip = "T";
			this.TableDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_TABLE_LARGE)});
			this.TableDropDown.Location = new System.Drawing.Point(4, 2);
			this.TableDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TableDropDown.Name = "TableDropDown";
			this.TableDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			this.TableDropDown.Popup = this.popupMenu14;
			this.TableDropDown.ScreenTip.Caption = "Table";
			this.TableDropDown.ScreenTip.Text = "Insert or draw a table into the document.\r\n\r\nIn Word, you can also convert existing" +
			" text into a table.";
			this.TableDropDown.Size = new System.Drawing.Size(42, 0);
			this.TableDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TableSmall)});
			this.TableDropDown.TabIndex = 2;
			this.TableDropDown.Text = "Table";
			//
			// popupMenu14
			//
			this.popupMenu14.Items.AddRange(new System.Windows.Forms.Control[] {
			this.button33,
			this.button34});
			this.popupMenu14.PlacementMode = Elegant.Ui.PopupPlacementMode.RightCenter;
			this.popupMenu14.Size = new System.Drawing.Size(100, 100);
			//
			// button33
			//
			this.button33.CommandName = "CreateTable";
			this.button33.Id = "6985754e-10e4-4ebf-9962-e4cf87ef5fcb";
			this.button33.KeyTip = "C";
			this.button33.Location = new System.Drawing.Point(2, 2);
			this.button33.Margin = new System.Windows.Forms.Padding(0);
			this.button33.Name = "button33";
			this.button33.Size = new System.Drawing.Size(157, 21);
			this.button33.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TableSmall)});
			this.button33.TabIndex = 3;
			this.button33.Text = "Create Table...";
			//
			// button34
			//
			this.button34.CommandName = "NewTableWizard";
			this.button34.Id = "3669d7aa-02cf-4f3b-8b6d-517cd7a762a4";
			this.button34.KeyTip = "N";
			this.button34.Location = new System.Drawing.Point(2, 23);
			this.button34.Margin = new System.Windows.Forms.Padding(0);
			this.button34.Name = "button34";
			this.button34.Size = new System.Drawing.Size(157, 21);
			this.button34.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_DROP_CAP_SMALL)});
			this.button34.TabIndex = 4;
			this.button34.Text = "New Table Wizard...";
			//
			// IllustrationsGroup
			//
			this.IllustrationsGroup.Controls.Add(this.PictureButton);
			this.IllustrationsGroup.Controls.Add(this.splitButton1);
			this.IllustrationsGroup.Controls.Add(this.ClipArtButton);
			this.IllustrationsGroup.Controls.Add(this.SmartArtButton);
			this.IllustrationsGroup.Controls.Add(this.ChartButton);
			this.IllustrationsGroup.DialogLauncherButtonVisible = false;
			this.IllustrationsGroup.Id = "0f6ca3bb-2b72-402b-9019-bbe10e44948f";
			this.IllustrationsGroup.KeyTip = "ZI";
			this.IllustrationsGroup.Location = new System.Drawing.Point(295, 3);
			this.IllustrationsGroup.Name = "IllustrationsGroup";
			this.IllustrationsGroup.Size = new System.Drawing.Size(234, 0);
			this.IllustrationsGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_PICTURE_FROM_FILE_SMALL)});
			this.IllustrationsGroup.TabIndex = 3;
			this.IllustrationsGroup.Text = "Illustrations";
			//
			// PictureButton
			//
			this.PictureButton.CommandName = "Picture";
			this.PictureButton.Id = "3989828c-6695-48ee-a2b6-b46b935e08ce";
			this.PictureButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.PictureButton.KeyTip = "P";
			this.PictureButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_PICTURE_FROM_FILE_LARGE)});
			this.PictureButton.Location = new System.Drawing.Point(5, 2);
			this.PictureButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PictureButton.Name = "PictureButton";
			this.PictureButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.PictureButton.ScreenTip.Caption = "Insert Picture from File";
			this.PictureButton.ScreenTip.Text = "Insert a picture from a file.";
			this.PictureButton.Size = new System.Drawing.Size(42, 0);
			this.PictureButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_PICTURE_FROM_FILE_SMALL)});
			this.PictureButton.TabIndex = 3;
			this.PictureButton.Text = "Picture";
			//
			// splitButton1
			//
			this.splitButton1.ButtonScreenTip.Caption = "Import Picture";
			this.splitButton1.ButtonScreenTip.Text = "Import picture from a specific format.";
			this.splitButton1.CommandName = "ImportPicture";
			this.splitButton1.DropDownKeyTip = "IP";
			this.splitButton1.DropDownScreenTip.Caption = "Import Picture";
			this.splitButton1.DropDownScreenTip.Text = "Import picture from a specific format.";
			this.splitButton1.Id = "edbf09bc-6bf7-4e92-82b9-9838c8e1fb74";
			this.splitButton1.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.splitButton1.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_BLANK_PAGE_LARGE)});
			this.splitButton1.Location = new System.Drawing.Point(49, 2);
			this.splitButton1.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.splitButton1.Name = "splitButton1";
			this.splitButton1.Popup = this.popupMenu18;
			this.splitButton1.Size = new System.Drawing.Size(47, 0);
			this.splitButton1.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_BLANK_PAGE_SMALL)});
			this.splitButton1.TabIndex = 4;
			this.splitButton1.Text = "Import Picture";
			//
			// popupMenu18
			//
			this.popupMenu18.Items.AddRange(new System.Windows.Forms.Control[] {
			this.button39,
			this.button40,
			this.button41});
			this.popupMenu18.PlacementMode = Elegant.Ui.PopupPlacementMode.RightCenter;
			this.popupMenu18.Size = new System.Drawing.Size(100, 100);
			//
			// button39
			//
			this.button39.CommandName = "ImportFromSWF";
			this.button39.Id = "fe05b819-7429-4c40-8841-63f4bfd2224b";
			this.button39.KeyTip = "SF";
			this.button39.Location = new System.Drawing.Point(2, 2);
			this.button39.Margin = new System.Windows.Forms.Padding(0);
			this.button39.Name = "button39";
			this.button39.Size = new System.Drawing.Size(145, 21);
			this.button39.TabIndex = 3;
			this.button39.Text = "Import from SWF";
			//
			// button40
			//
			this.button40.CommandName = "ImportFromSVG";
			this.button40.Id = "f54bc386-7a7c-4eaa-9992-aac67b7c91c4";
			this.button40.KeyTip = "SG";
			this.button40.Location = new System.Drawing.Point(2, 23);
			this.button40.Margin = new System.Windows.Forms.Padding(0);
			this.button40.Name = "button40";
			this.button40.Size = new System.Drawing.Size(145, 21);
			this.button40.TabIndex = 4;
			this.button40.Text = "Import from SVG";
			//
			// button41
			//
			this.button41.CommandName = "ImportFromXAML";
			this.button41.Id = "abf865ad-ad86-478a-a935-aa461f7d145d";
			this.button41.KeyTip = "X";
			this.button41.Location = new System.Drawing.Point(2, 44);
			this.button41.Margin = new System.Windows.Forms.Padding(0);
			this.button41.Name = "button41";
			this.button41.Size = new System.Drawing.Size(145, 21);
			this.button41.TabIndex = 5;
			this.button41.Text = "Import from XAML";
			//
			// ClipArtButton
			//
			this.ClipArtButton.CommandName = "ClipArt";
			this.ClipArtButton.Id = "e1658833-d5dc-4070-9c12-b74413be6115";
			this.ClipArtButton.KeyTip = "F";
			this.ClipArtButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Insert_ClipArt_Large)});
			this.IllustrationsGroup.SetLayoutGroupName(this.ClipArtButton, "1");
			this.ClipArtButton.Location = new System.Drawing.Point(98, 2);
			this.ClipArtButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ClipArtButton.Name = "ClipArtButton";
			this.ClipArtButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.ClipArtButton.ScreenTip.Caption = "Clip Art";
			this.ClipArtButton.ScreenTip.Text = "Insert Clip Art into the documnet, including drawings, movies, sounds, or stock p" +
			"hotography to illustrate a specific concept.";
			this.ClipArtButton.Size = new System.Drawing.Size(42, 0);
			this.ClipArtButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.Insert_ClipArt_Small)});
			this.ClipArtButton.TabIndex = 5;
			this.ClipArtButton.Text = "Clip Art";
			//
			// SmartArtButton
			//
			this.SmartArtButton.CommandName = "SmartArt";
			this.SmartArtButton.Id = "9e7f899f-827f-4ad1-ad3c-551f2a968eae";
			this.SmartArtButton.KeyTip = "M";
			this.SmartArtButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_IGX_GRAPHIC_LARGE)});
			this.IllustrationsGroup.SetLayoutGroupName(this.SmartArtButton, "1");
			this.SmartArtButton.Location = new System.Drawing.Point(142, 2);
			this.SmartArtButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.SmartArtButton.Name = "SmartArtButton";
			this.SmartArtButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.SmartArtButton.ScreenTip.Caption = "Insert SmartArt Graphic";
			this.SmartArtButton.ScreenTip.Image = global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.InsertSmartArtGraphic_ScreenTip;
			this.SmartArtButton.ScreenTip.Text = resources.GetString("SmartArtButton.ScreenTip.Text");
			this.SmartArtButton.Size = new System.Drawing.Size(49, 0);
			this.SmartArtButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_IGX_GRAPHIC_SMALL)});
			this.SmartArtButton.TabIndex = 6;
			this.SmartArtButton.Text = "SmartArt";
			//
			// TextRibbonGroup
			//
			this.TextRibbonGroup.Controls.Add(this.TextBoxDropDown);
			this.TextRibbonGroup.Controls.Add(this.QuickPartsDropDown);
			this.TextRibbonGroup.Controls.Add(this.WordArtGallery);
			this.TextRibbonGroup.Controls.Add(this.DropCapDropDown);
			this.TextRibbonGroup.Controls.Add(this.SignatureLineDropDown);
			this.TextRibbonGroup.Controls.Add(this.DateAndTimeButton);
			this.TextRibbonGroup.Controls.Add(this.ObjectDropDown);
			this.TextRibbonGroup.DialogLauncherButtonVisible = false;
			this.TextRibbonGroup.Id = "d9da044b-3fe4-46da-835e-9bd37b1a7ad5";
			this.TextRibbonGroup.KeyTip = "ZT";
			this.TextRibbonGroup.Location = new System.Drawing.Point(531, 3);
			this.TextRibbonGroup.Name = "TextRibbonGroup";
			this.TextRibbonGroup.Size = new System.Drawing.Size(244, 0);
			this.TextRibbonGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_WORD_ART_SMALL)});
			this.TextRibbonGroup.TabIndex = 3;
			this.TextRibbonGroup.Text = "Text";
			//
			// TextBoxDropDown
			//
			this.TextBoxDropDown.Id = "f0fb1eb7-e4e5-4fd5-aa45-91ea4e6f96b4";
			this.TextBoxDropDown.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.TextBoxDropDown.KeyTip = "X";
			this.TextBoxDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.ID_INSERT_TEXT_BOX_LARGE)});
			this.TextBoxDropDown.Location = new System.Drawing.Point(4, 2);
			this.TextBoxDropDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.TextBoxDropDown.Name = "TextBoxDropDown";
			this.TextBoxDropDown.Padding = new System.Windows.Forms.Padding(3, 4, 3, 2);
			this.TextBoxDropDown.Popup = this.popupMenu3;
			this.TextBoxDropDown.ScreenTip.Caption = "Text Box";
			this.TextBoxDropDown.ScreenTip.Text = "Insert preformatted text boxes.";
			this.TextBoxDropDown.Size = new System.Drawing.Size(42, 0);
			this.TextBoxDropDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
			new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.RibbonUISample.Properties.Resources.TextBoxSmall)});
			this.TextBoxDropDown.TabIndex = 2;
		}
	}
}
