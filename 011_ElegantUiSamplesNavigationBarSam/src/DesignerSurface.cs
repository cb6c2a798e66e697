using System;
using System.Drawing;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	/// <summary>
	/// The canvas of the Toolbox page. Each control on it sits in a DesignerControlWrapper; the
	/// surface keeps which wrapper is selected and tells when the properties should show.
	/// </summary>
	internal class DesignerSurface : Panel
	{
		/// <summary>The size a new control gets when it has none of its own.</summary>
		private static readonly Size NewControlSize = new Size(100, 23);

		private DesignerControlWrapper _selectedControl;

		public DesignerControlWrapper SelectedControl
		{
			get
			{
				return _selectedControl;
			}
		}

		public event EventHandler SelectedControlChanged;

		public event EventHandler ShowPropertiesRequested;

		/// <summary>
		/// Creates a control of the type and adds it at the location, or a little below and right of
		/// the last one when there is none.
		/// </summary>
		public DesignerControlWrapper AddControl(Type controlType, Point? location)
		{
			Control control = (Control)Activator.CreateInstance(controlType);
			if (control.Width == 0 || control.Height == 0)
			{
				control.Size = NewControlSize;
			}
			int offset = 10 + 10 * (Controls.Count % 20);
			return AddControl(control, location ?? new Point(offset, offset));
		}

		public DesignerControlWrapper AddControl(Control control, Point location)
		{
			DesignerControlWrapper wrapper = new DesignerControlWrapper(control, this);
			wrapper.Location = location;
			Controls.Add(wrapper);
			SelectControl(wrapper);
			return wrapper;
		}

		public void SelectControl(DesignerControlWrapper wrapper)
		{
			if (_selectedControl == wrapper)
			{
				return;
			}

			DesignerControlWrapper oldWrapper = _selectedControl;
			_selectedControl = wrapper;

			if (oldWrapper != null)
			{
				oldWrapper.OnSelectionChanged();
			}
			if (wrapper != null)
			{
				wrapper.OnSelectionChanged();
			}

			if (SelectedControlChanged != null)
			{
				SelectedControlChanged(this, EventArgs.Empty);
			}
		}

		public void RemoveControl(DesignerControlWrapper wrapper)
		{
			if (_selectedControl == wrapper)
			{
				SelectControl(null);
			}

			Controls.Remove(wrapper);
			wrapper.Dispose();
			Invalidate();
		}

		public void RequestShowProperties()
		{
			if (ShowPropertiesRequested != null)
			{
				ShowPropertiesRequested(this, EventArgs.Empty);
			}
		}
	}
}
