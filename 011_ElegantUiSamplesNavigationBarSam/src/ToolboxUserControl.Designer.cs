using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.NavigationBarSample.Properties;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	partial class ToolboxUserControl
	{
		/// <summary> 
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		/// <summary> 
		/// Clean up any resources being used.
		/// </summary>
		/// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Component Designer generated code

		/// <summary> 
		/// Required method for Designer support - do not modify 
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			BackgroundPanel = new Panel();
			DesignerSurface = new DesignerSurface();
			splitter1 = new Splitter();
			ToolboxContainerNavigationBar = new GroupedNavigationBar();
			ToolboxNavigationBarGroup = new NavigationBarGroup();
			ToolboxContainerPanel = new Panel();
			ToolboxNavigationBar = new GroupedNavigationBar();
			PropertiesNavigationBarGroup = new NavigationBarGroup();
			SelectedControlPropertyGrid = new PropertyGrid();
			BackgroundPanel.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(ToolboxContainerNavigationBar)).BeginInit();
			ToolboxContainerNavigationBar.SuspendLayout();
			ToolboxContainerPanel.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(ToolboxNavigationBar)).BeginInit();
			SuspendLayout();
			// 
			// BackgroundPanel
			// 
			BackgroundPanel.Controls.Add(DesignerSurface);
			BackgroundPanel.Controls.Add(splitter1);
			BackgroundPanel.Controls.Add(ToolboxContainerNavigationBar);
			BackgroundPanel.Dock = DockStyle.Fill;
			BackgroundPanel.Location = new Point(0, 0);
			BackgroundPanel.Name = "BackgroundPanel";
			BackgroundPanel.Size = new Size(858, 806);
			BackgroundPanel.TabIndex = 0;
			BackgroundPanel.Text = "panel1";
			// 
			// DesignerSurface
			// 
			DesignerSurface.AllowDrop = true;
			DesignerSurface.BackColor = Color.White;
			DesignerSurface.Dock = DockStyle.Fill;
			DesignerSurface.Location = new Point(281, 0);
			DesignerSurface.Name = "DesignerSurface";
			DesignerSurface.Size = new Size(577, 806);
			DesignerSurface.TabIndex = 2;
			DesignerSurface.Text = "DesignerSurface";
			DesignerSurface.UseVisualThemeForBackground = false;
			DesignerSurface.SelectedControlChanged += DesignerSurface_SelectedControlChanged;
			DesignerSurface.ShowPropertiesRequested += DesignerSurface_ShowPropertiesRequested;
			DesignerSurface.DragDrop += DesignerSurface_DragDrop;
			DesignerSurface.DragOver += DesignerSurface_DragOver;
			// 
			// splitter1
			// 
			splitter1.Location = new Point(278, 0);
			splitter1.Name = "splitter1";
			splitter1.Size = new Size(3, 806);
			splitter1.TabIndex = 1;
			splitter1.TabStop = false;
			// 
			// ToolboxContainerNavigationBar
			// 
			ToolboxContainerNavigationBar.AllowCollapseAllGroups = false;
			ToolboxContainerNavigationBar.BehaviorMode = GroupedNavigationBarBehaviorMode.OutlookExplorerBar;
			ToolboxContainerNavigationBar.Dock = DockStyle.Left;
			ToolboxContainerNavigationBar.GroupHeaderImageMode = GroupedNavigationBarGroupHeaderImageMode.SmallImageAndCaption;
			ToolboxContainerNavigationBar.Groups.AddRange(new[] { ToolboxNavigationBarGroup, PropertiesNavigationBarGroup });
			ToolboxContainerNavigationBar.Id = "de52a7e2-5b70-48aa-873d-d5578d931ab0";
			ToolboxContainerNavigationBar.Location = new Point(0, 0);
			ToolboxContainerNavigationBar.MinimizeButtonVisible = true;
			ToolboxContainerNavigationBar.Name = "ToolboxContainerNavigationBar";
			ToolboxContainerNavigationBar.Size = new Size(278, 806);
			ToolboxContainerNavigationBar.TabIndex = 0;
			ToolboxContainerNavigationBar.Text = "Toolbox Demo";
			ToolboxContainerNavigationBar.VisibleOutlookGroupHeadersCount = 2;
			// 
			// ToolboxNavigationBarGroup
			// 
			ToolboxNavigationBarGroup.ContentControl = ToolboxContainerPanel;
			ToolboxNavigationBarGroup.Expanded = false;
			ToolboxNavigationBarGroup.LargeImage = Resources.Toolbox;
			ToolboxNavigationBarGroup.SmallImage = Resources.ToolboxSmall;
			ToolboxNavigationBarGroup.Tag = null;
			ToolboxNavigationBarGroup.Title = "Toolbox";
			// 
			// ToolboxContainerPanel
			// 
			ToolboxContainerPanel.Controls.Add(ToolboxNavigationBar);
			ToolboxContainerPanel.Location = new Point(-32768, -32768);
			ToolboxContainerPanel.Name = "ToolboxContainerPanel";
			ToolboxContainerPanel.Size = new Size(276, 672);
			ToolboxContainerPanel.TabIndex = 2;
			// 
			// ToolboxNavigationBar
			// 
			ToolboxNavigationBar.CaptionVisible = false;
			ToolboxNavigationBar.Dock = DockStyle.Fill;
			ToolboxNavigationBar.GroupHeaderImageMode = GroupedNavigationBarGroupHeaderImageMode.SmallImageAndCaption;
			ToolboxNavigationBar.Id = "4be9c121-8c84-4a4f-b3e8-3a460a04ab33";
			ToolboxNavigationBar.Location = new Point(0, 0);
			ToolboxNavigationBar.Name = "ToolboxNavigationBar";
			ToolboxNavigationBar.Size = new Size(276, 672);
			ToolboxNavigationBar.TabIndex = 1;
			ToolboxNavigationBar.VisibleOutlookGroupHeadersCount = 0;
			ToolboxNavigationBar.PreviewMouseDown += ToolboxNavigationBar_PreviewMouseDown;
			ToolboxNavigationBar.PreviewMouseMove += ToolboxNavigationBar_PreviewMouseMove;
			ToolboxNavigationBar.PreviewMouseDoubleClick += ToolboxNavigationBar_PreviewMouseDoubleClick;
			// 
			// PropertiesNavigationBarGroup
			// 
			PropertiesNavigationBarGroup.ContentControl = SelectedControlPropertyGrid;
			PropertiesNavigationBarGroup.LargeImage = Resources.Properties;
			PropertiesNavigationBarGroup.SmallImage = Resources.PropertiesSmall;
			PropertiesNavigationBarGroup.Tag = null;
			PropertiesNavigationBarGroup.Title = "Properties";
			// 
			// SelectedControlPropertyGrid
			// 
			SelectedControlPropertyGrid.Location = new Point(1, 24);
			SelectedControlPropertyGrid.Name = "SelectedControlPropertyGrid";
			SelectedControlPropertyGrid.Size = new Size(276, 672);
			SelectedControlPropertyGrid.TabIndex = 0;
			SelectedControlPropertyGrid.ToolbarVisible = false;
			// 
			// ToolboxUserControl
			// 
			AutoScaleDimensions = new SizeF(6F, 13F);
			AutoScaleMode = AutoScaleMode.Font;
			Controls.Add(BackgroundPanel);
			Name = "ToolboxUserControl";
			Size = new Size(858, 806);
			BackgroundPanel.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(ToolboxContainerNavigationBar)).EndInit();
			ToolboxContainerNavigationBar.ResumeLayout(false);
			ToolboxContainerNavigationBar.PerformLayout();
			ToolboxContainerPanel.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(ToolboxNavigationBar)).EndInit();
			ResumeLayout(false);
		}

		#endregion

		private Panel BackgroundPanel;
		private Splitter splitter1;
		private GroupedNavigationBar ToolboxContainerNavigationBar;
		private NavigationBarGroup ToolboxNavigationBarGroup;
		private NavigationBarGroup PropertiesNavigationBarGroup;
		private Panel ToolboxContainerPanel;
		private GroupedNavigationBar ToolboxNavigationBar;
		private DesignerSurface DesignerSurface;
		private PropertyGrid SelectedControlPropertyGrid;
	}
}
