/*
 * Holds a ribbon application button style and an image, both fixed at construction, and displays
 * the style's text with Office2010 removed.
 */
using System.Windows.Forms;
using System;
using System.Drawing;
using Elegant.Ui;

namespace Elegant.Ui.Samples.RibbonUISample
{
	/// <summary>
	/// Pairs a ribbon application button style with its preview image.
	/// </summary>
	public class RibbonApplicationButtonStyleWrapper
	{
		private readonly RibbonApplicationButtonStyle _applicationButtonStyleElement;
		private readonly System.Drawing.Image _innerImage;

		public RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle element, System.Drawing.Image image)
		{
			this._applicationButtonStyleElement = element;
			this._innerImage = image;
		}

		public RibbonApplicationButtonStyle ApplicationButtonStyleElement
		{
			get { return _applicationButtonStyleElement; }
		}

		/// <summary>
		/// Replace removes every occurrence, so a text such as Office2010Blue becomes Blue, and
		/// text without it is returned unchanged.
		/// </summary>
		public override string ToString()
		{
			return this.ApplicationButtonStyleElement.ToString().Replace("Office2010", "");
		}

		public System.Drawing.Image Image
		{
			get { return _innerImage; }
		}
	}
}
