/*
 * Builds a toolbox of control types, grouped by first letter in a navigation bar. The user adds
 * those controls to a designer surface by double-click or drag-and-drop, and the selected control
 * is shown in a property grid. A left mouse-down on an item records that item and a drag-threshold
 * box, and a move outside the box starts the drag. A drop on the surface reads the recorded item's
 * Tag to create the control at the cursor. The property grid is recoloured at construction and on
 * each theme change.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Elegant.Ui.Samples.NavigationBarSample.Properties;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	public partial class ToolboxUserControl : UserControl
	{
		#region Private Constants

        /// <summary>
        /// Describes one toolbox entry: the type created on the surface, its displayed title and
        /// its icon. An instance is stored in each toolbox NavigationBarItem's Tag.
        /// </summary>
        private class ToolboxItemInfo
        {
            public readonly Type ControlType;
            public readonly string Title;
            public readonly Image Image;
            public ToolboxItemInfo(Type controlType, string title, Image image)
            {
                ControlType = controlType;
                Title = title;
                Image = image;
            }
        }

	    /// <summary>
	    /// These are candidate types only; a type appears in the toolbox only if it passes the
	    /// attribute checks in GetElegantControlsToolboxItems.
	    /// </summary>
	    private static readonly List<Type> ElegantControlTypes = new List<Type>()
        {
            typeof(Button),
            typeof(Calendar),
            typeof(CheckBox),
            typeof(ComboBox),
            typeof(DateTimePicker),
            typeof(DropDown),
            typeof(Gallery),
            typeof(GroupBox),
            typeof(HorizontalScrollBar),
            typeof(Label),
            typeof(MaskedTextBox),
            typeof(NumericUpDown),
            typeof(Panel),
            typeof(PictureBox),
            typeof(PinList),
            typeof(ProgressBar),
            typeof(RadioButton),
            typeof(Separator),
            typeof(Slider),
            typeof(SplitButton),
            typeof(SplitContainer),
            typeof(TabControl),
            typeof(TextBox),
            typeof(ToggleButton),
            typeof(VerticalScrollBar),
        };

		#endregion

		#region Private Fields

	    /// <summary>
	    /// Empty means no drag is armed; otherwise it is the drag-threshold box centered on the
	    /// last left mouse-down over an item.
	    /// </summary>
	    private Rectangle _dragBoxFromMouseDown = Rectangle.Empty;
	    /// <summary>
	    /// Item under the last left mouse-down; it is cleared after a drop or by a left mouse-down
	    /// that misses an item.
	    /// </summary>
	    private NavigationBarItem _itemFromMouseDown;

		#endregion

		#region Constructor

		public ToolboxUserControl()
		{
			// Must run first, because the following steps use controls that it creates.
			InitializeComponent();
			InitializeToolbox();
			AddDescriptionLabel();
			MainForm.ColorizePropertyGrid(SelectedControlPropertyGrid);
			SkinManager.ThemeChanged += SkinManager_ThemeChanged;
		}

    	private void SkinManager_ThemeChanged(object sender, ThemeChangedEventArgs e)
    	{
    		MainForm.ColorizePropertyGrid(SelectedControlPropertyGrid);
    	}

    	private void AddDescriptionLabel()
    	{
			var instructionsLabel = new Label {Text = "You can drag controls from the toolbox to the canvas.", Size = new Size(100, 50)};
			DesignerSurface.AddControl(instructionsLabel, new Point(20, 20));
    	}

    	#endregion

		#region Private Methods

		/// <summary>
		/// A type is skipped when it declares no ToolboxItemAttribute itself (inherited ones are
		/// ignored here), when that attribute's ToolboxItemType is null, or when no
		/// ToolboxBitmapAttribute is found, this time including inherited ones. The title is the
		/// bare type name.
		/// </summary>
		private static List<ToolboxItemInfo> GetElegantControlsToolboxItems()
		{
            var toolboxItems = new List<ToolboxItemInfo>();
		    foreach (var type in ElegantControlTypes)
            {
                var toolboxItemAttributes = type.GetCustomAttributes(typeof(ToolboxItemAttribute), false);
                if (toolboxItemAttributes.Length == 0 || ((ToolboxItemAttribute)toolboxItemAttributes[0]).ToolboxItemType == null) 
                    continue;

            	var bitmapAttribute = type.GetCustomAttributes(typeof (ToolboxBitmapAttribute), true);
            	if (bitmapAttribute.Length == 0)
            		continue;
                var image = ((ToolboxBitmapAttribute)bitmapAttribute[0]).GetImage(type);

                toolboxItems.Add(new ToolboxItemInfo(type, type.Name, image));
		    }
			return toolboxItems;
		}

		private void InitializeToolbox()
		{
            var toolboxItems = GetElegantControlsToolboxItems();
		    Dictionary<string, List<ToolboxItemInfo>> toolboxGroups = GroupToolboxItemsByFirstLetter(toolboxItems);

		    foreach (KeyValuePair<string, List<ToolboxItemInfo>> kvp in toolboxGroups)
		    {
                // Each letter group becomes one navigation bar group titled with that letter.
                NavigationBarGroup group = new NavigationBarGroup();
                group.Title = kvp.Key;

                ToolboxNavigationBar.Groups.Add(group);

		        NavigationBarGroupItemsContainer groupControl = new NavigationBarGroupItemsContainer();
                // BeginInit/EndInit bracket the item additions, and the finally block ensures
                // EndInit runs even if adding an item throws.
                groupControl.BeginInit();
		        try
		        {
                    group.ContentControl = groupControl;

		            foreach (ToolboxItemInfo toolboxItem in kvp.Value)
                    {
                        var item = new NavigationBarItem(toolboxItem.Title, toolboxItem.Image, null);
                        item.Tag = toolboxItem;
                        groupControl.Items.Add(item);
                    }		            
		        }
		        finally
		        {
                    groupControl.EndInit();   
		        }
		    }
		}

        /// <summary>
        /// Sorts the given list in place by culture-aware title, then opens a new group whenever
        /// the uppercased first letter differs from the previous one; empty titles are skipped.
        /// Because grouping relies on adjacency, the sort must come first, or a letter seen again
        /// later would make Add throw on a duplicate key. Example: Button, Calendar, CheckBox gives
        /// "B": [Button] and "C": [Calendar, CheckBox].
        /// </summary>
        private static Dictionary<string, List<ToolboxItemInfo>> GroupToolboxItemsByFirstLetter(List<ToolboxItemInfo> controls)
        {
            controls.Sort(ToolboxItemsComparison);
            var groups = new Dictionary<string, List<ToolboxItemInfo>>();
            string groupKey = null;

            foreach (var control in controls)
            {
                var title = control.Title;
                if (title.Length == 0)
                    continue;

                string key = title.Substring(0, 1).ToUpper();
                if (groupKey != key)
                {
                    groupKey = key;
                    groups.Add(groupKey, new List<ToolboxItemInfo>());
                }

                groups[groupKey].Add(control);
            }

            return groups;
        }

        private static int ToolboxItemsComparison(ToolboxItemInfo a, ToolboxItemInfo b)
        {
            return StringComparer.CurrentCulture.Compare(a.Title, b.Title);
        }

		private void ToolboxNavigationBar_PreviewMouseDoubleClick(object sender, PreviewMouseEventArgs e)
		{
			if (e.Button != MouseButtons.Left)
				return;

			var hitTestResult = ToolboxNavigationBar.HitTest(new Point(e.X, e.Y));
			if (hitTestResult == null || hitTestResult.Type != NavigationBarHitTestResultType.Item)
				return;

			var toolboxItem = (ToolboxItemInfo)((NavigationBarItem)hitTestResult.Target).Tag;
			// A null location leaves placement of the new control to DesignerSurface.AddControl.
			DesignerSurface.AddControl(toolboxItem.ControlType, null);
		}

		private void ToolboxNavigationBar_PreviewMouseDown(object sender, PreviewMouseEventArgs e)
		{
			if (e.Button != MouseButtons.Left)
				return;

            var hitTestResult = ToolboxNavigationBar.HitTest(new Point(e.X, e.Y));
			if (hitTestResult == null || hitTestResult.Type != NavigationBarHitTestResultType.Item)
			{
				// A left click that misses an item disarms any pending drag.
				_dragBoxFromMouseDown = Rectangle.Empty;
                _itemFromMouseDown = null;
				return;
			}

		    _itemFromMouseDown = (NavigationBarItem)hitTestResult.Target;

		    // Remember the point where the mouse down occurred. The DragSize indicates the size that the mouse can move
            // before a drag event should be started.                
		    Size dragSize = SystemInformation.DragSize;
		    // The box is centered on the press point: with a 4×4 DragSize and a press at (100,
		    // 50), it spans (98, 48) to (102, 52).
		    _dragBoxFromMouseDown = new Rectangle(
		        new Point(e.X - (dragSize.Width/2),
		                  e.Y - (dragSize.Height/2)), dragSize);
		}

		private void ToolboxNavigationBar_PreviewMouseMove(object sender, PreviewMouseEventArgs e)
		{
			if (e.Button != MouseButtons.Left)
				return;
            // A drag starts only once the pointer leaves the threshold box while the left button
            // is held.
            if (_dragBoxFromMouseDown == Rectangle.Empty || _dragBoxFromMouseDown.Contains(e.X, e.Y))
                return;

            // DoDragDrop runs the drag loop until a drop or cancel. The item is passed as data,
            // but the drop handler reads _itemFromMouseDown rather than e.Data.
            DoDragDrop(_itemFromMouseDown, DragDropEffects.Move);
            e.Handled = true;
		}

        private void DesignerSurface_DragDrop(object sender, DragEventArgs e)
        {
            if (_itemFromMouseDown == null)
                return;

            var toolboxItem = (ToolboxItemInfo)_itemFromMouseDown.Tag;
            // The screen cursor position is converted to surface coordinates so the control lands
            // where it was dropped.
            DesignerSurface.AddControl(toolboxItem.ControlType, DesignerSurface.PointToClient(Cursor.Position));

            // Clearing the item keeps a later drop from reusing it.
            _itemFromMouseDown = null;
        }

        private void DesignerSurface_DragOver(object sender, DragEventArgs e)
        {
            // The source offers only Move, so accepting Move on every drag-over is what allows the
            // drop to reach DesignerSurface_DragDrop.
            e.Effect = DragDropEffects.Move;
        }

		private void DesignerSurface_SelectedControlChanged(object sender, EventArgs e)
		{
			// Shows the wrapped TheControl rather than the selection object, and clears the grid
			// when nothing is selected.
			SelectedControlPropertyGrid.SelectedObject = DesignerSurface.SelectedControl != null ? DesignerSurface.SelectedControl.TheControl : null;
		}

		private void DesignerSurface_ShowPropertiesRequested(object sender, EventArgs e)
		{
			// Expanding the Properties group switches the left bar from the toolbox to the
			// property grid.
			ToolboxContainerNavigationBar.ExpandedGroup = PropertiesNavigationBarGroup;
		}

		#endregion
	}
}
