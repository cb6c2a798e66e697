// Stand-in for the Elegant.Ui library (not in the repository): skins, which say per control state
// which glyphs paint a control.
using System;
using System.Collections.Generic;

namespace Elegant.Ui
{
	/// <summary>How a control paints in one state: the name of its background glyph.</summary>
	[Serializable]
	public partial class PaintInformation
	{
		public string BackgroundGlyphName { get; set; }
	}

	/// <summary>The paint informations of a control, one per state.</summary>
	[Serializable]
	public partial class Skin
	{
		private readonly Dictionary<string, PaintInformation> _paintInformations = new Dictionary<string, PaintInformation>();

		public string Name { get; set; }

		public PaintInformation GetPaintInformation(Enum state)
		{
			return GetPaintInformation(state.ToString());
		}

		public PaintInformation GetPaintInformation(string stateName)
		{
			PaintInformation information;
			if (!_paintInformations.TryGetValue(stateName, out information))
			{
				information = CreatePaintInformation();
				_paintInformations[stateName] = information;
			}
			return information;
		}

		/// <summary>Whether a paint information was made for the state.</summary>
		public bool HasPaintInformation(string stateName)
		{
			return _paintInformations.ContainsKey(stateName);
		}

		protected virtual PaintInformation CreatePaintInformation()
		{
			return new PaintInformation();
		}
	}

	/// <summary>The skin of buttons and toggle buttons; it serves both state enums.</summary>
	[Serializable]
	public partial class ButtonSkin : Skin
	{
	}
}
