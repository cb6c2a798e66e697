// Stand-in for the Elegant.Ui library (not in the repository): the per-state images of a control.
using System;
using System.Collections.ObjectModel;
using System.Drawing;

namespace Elegant.Ui
{
	/// <summary>An image for one control state, named as the state ("Normal", "Pressed", ...).</summary>
	public class ControlImage
	{
		public ControlImage(string stateName, Image image)
		{
			StateName = stateName;
			Image = image;
		}

		public string StateName { get; private set; }
		public Image Image { get; private set; }
	}

	public class ControlImageList : Collection<ControlImage>
	{
		internal event EventHandler Changed;

		public void AddRange(ControlImage[] images)
		{
			foreach (ControlImage image in images)
				Add(image);
		}

		protected override void InsertItem(int index, ControlImage item)
		{
			base.InsertItem(index, item);
			Changed?.Invoke(this, EventArgs.Empty);
		}

		protected override void SetItem(int index, ControlImage item)
		{
			base.SetItem(index, item);
			Changed?.Invoke(this, EventArgs.Empty);
		}

		protected override void RemoveItem(int index)
		{
			base.RemoveItem(index);
			Changed?.Invoke(this, EventArgs.Empty);
		}

		protected override void ClearItems()
		{
			base.ClearItems();
			Changed?.Invoke(this, EventArgs.Empty);
		}
	}

	/// <summary>The images of a control, one per state; the "Normal" one stands in for missing states.</summary>
	public class ControlImageCollection
	{
		private readonly ControlImageList _images = new ControlImageList();

		public ControlImageCollection()
		{
			_images.Changed += (sender, e) => Changed?.Invoke(this, EventArgs.Empty);
		}

		internal event EventHandler Changed;

		public ControlImageList Images
		{
			get { return _images; }
		}

		public void AddRange(ControlImage[] images)
		{
			Images.AddRange(images);
		}

		public void SetImage(Enum state, Image image)
		{
			SetImage(state.ToString(), image);
		}

		public void SetImage(string stateName, Image image)
		{
			for (int i = 0; i < _images.Count; i++)
			{
				if (_images[i].StateName == stateName)
				{
					_images[i] = new ControlImage(stateName, image);
					return;
				}
			}
			_images.Add(new ControlImage(stateName, image));
		}

		public Image GetImage(Enum state)
		{
			return GetImage(state.ToString());
		}

		/// <summary>The image of the state, else the Normal image, else null.</summary>
		public Image GetImage(string stateName)
		{
			Image normal = null;
			foreach (ControlImage image in _images)
			{
				if (image.StateName == stateName)
					return image.Image;
				if (image.StateName == "Normal")
					normal = image.Image;
			}
			return normal;
		}
	}
}
