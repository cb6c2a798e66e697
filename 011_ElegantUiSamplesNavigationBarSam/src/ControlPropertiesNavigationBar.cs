/*
 * Shows the public properties of whatever control is assigned to SelectedControl as navigation bar
 * items, with one group per category. Each new assignment rebuilds the bar: old groups are removed
 * and disposed, properties are read by reflection, non-browsable ones are dropped, and the rest
 * are grouped by CategoryAttribute, with groups ordered by category and items ordered by property
 * name.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Reflection;
using System.Windows.Forms;
using System.Windows.Forms.Design;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	internal class ControlPropertiesNavigationBar : GroupedNavigationBar
	{
		#region Private Read-Write Fields

		private Control _selectedControl;

		#endregion

		#region Construction and Destruction

		public ControlPropertiesNavigationBar()
		{
			CaptionVisible = false;
			ItemDisplayMode = GroupedNavigationBarItemDisplayMode.ThumbnailWithText;
		}

		#endregion

		#region Public Instance Properties

		public Control SelectedControl
		{
			get
			{
				return _selectedControl;
			}
			set
			{
				// Assigning the same control again returns early, so the groups are not torn down
				// and rebuilt for nothing.
				if (_selectedControl == value)
					return;

				_selectedControl = value;

				ReflectSelectedControlChanged();
			}
		}

		#endregion

		#region Private Instance Methods

		private void ReflectSelectedControlChanged()
		{
			// Layout stays suspended for the whole rebuild, and the finally block resumes it even
			// on the early return for a null control, which leaves the bar empty.
			SuspendLayout();
			
			try
			{
				ClearGroupsAndItems();

				Control selectedControl = SelectedControl;

				if (selectedControl == null)
					return;

				SortedDictionary<string, List<PropertyInfo>> controlPropertiesGroupedByCategory = GetControlPropertiesGroupedByCategory(selectedControl);

				foreach (KeyValuePair<string, List<PropertyInfo>> categoryAndProperties in controlPropertiesGroupedByCategory)
				{
					NavigationBarGroup group = new NavigationBarGroup();
					group.Title = categoryAndProperties.Key;
					Groups.Add(group);

					NavigationBarGroupItemsContainer groupContainer = new NavigationBarGroupItemsContainer();
					group.ContentControl = groupContainer;

					groupContainer.SuspendLayout();
					
					try
					{
						foreach (PropertyInfo property in categoryAndProperties.Value)
						{
							NavigationBarItem item = new NavigationBarItem(property.Name, null, null);
							// Tag holds the PropertyInfo, so code handling the item can find out
							// which property it stands for.
							item.Tag = property;
							groupContainer.Items.Add(item);
						}
					}
					finally
					{
						groupContainer.ResumeLayout(true);
					}
				}
			}
			finally
			{
				ResumeLayout(true);
			}
		}

		private static SortedDictionary<string, List<PropertyInfo>> GetControlPropertiesGroupedByCategory(Control selectedControl)
		{
			const BindingFlags bindingFlags = BindingFlags.Public | BindingFlags.Instance | BindingFlags.GetProperty | BindingFlags.SetProperty;

			SortedDictionary<string, List<PropertyInfo>> result = new SortedDictionary<string, List<PropertyInfo>>();

			Type selectedControlType = selectedControl.GetType();
			List<PropertyInfo> allProperties = new List<PropertyInfo>(selectedControlType.GetProperties(bindingFlags));
			// Sorting before grouping keeps each category's list in name order, because properties
			// are appended in sorted order; for example, BackColor is added before Text in the
			// same category.
			allProperties.Sort(PropertyInfosComparison);

			foreach (PropertyInfo property in allProperties)
			{
				object[] browsableAttributes = property.GetCustomAttributes(typeof(BrowsableAttribute), true);

				// Only the first BrowsableAttribute found, inherited ones included, is checked,
				// and a property without one is kept.
				if ((browsableAttributes.Length > 0) && (!((BrowsableAttribute) browsableAttributes[0]).Browsable))
					continue;

				object[] categoryAttributes = property.GetCustomAttributes(typeof(CategoryAttribute), true);
				// Properties with no CategoryAttribute go into a "Misc" group.
				string propertyCategory = (categoryAttributes.Length == 0) ? "Misc" : ((CategoryAttribute) categoryAttributes[0]).Category;

				List<PropertyInfo> categoryProperties;

				if (!result.TryGetValue(propertyCategory, out categoryProperties))
					result[propertyCategory] = categoryProperties = new List<PropertyInfo>();

				categoryProperties.Add(property);
			}

			return result;
		}

		private static int PropertyInfosComparison(PropertyInfo a, PropertyInfo b)
		{
			return StringComparer.CurrentCulture.Compare(a.Name, b.Name);
		}

		private void ClearGroupsAndItems()
		{
			// Groups are copied out and the collection is cleared before anything is disposed, and
			// each group's content container is disposed before the group itself.
			NavigationBarGroup[] groupsCopy = new NavigationBarGroup[Groups.Count];
			Groups.CopyTo(groupsCopy, 0);

			Groups.Clear();

			foreach (NavigationBarGroup group in groupsCopy)
			{
				if (group.ContentControl != null)
					group.ContentControl.Dispose();

				group.Dispose();
			}
		}

		#endregion
	}
}
