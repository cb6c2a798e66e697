// Stand-in for the Elegant.Ui library (not in the repository): the parts of a skinned form frame
// (caption and borders) that the frame glyphs paint. The stand-in's FormFrameSkinner makes none:
// the window keeps its own frame.
using System;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum FormFrameCaptionButtonState
	{
		Normal,
		Hovered,
		Pressed,
		InActiveNormal,
		InActiveHovered,
	}

	/// <summary>The caption and the four borders around a form.</summary>
	public partial class FormFrame
	{
		public FormFrame(Form form)
		{
			Form = form;
			Caption = new FormFrameCaption { FormFrame = this };
			TopBorder = new FormFrameTopBorder { FormFrame = this };
			BottomBorder = new FormFrameBottomBorder { FormFrame = this };
			LeftBorder = new FormFrameLeftBorder { FormFrame = this };
			RightBorder = new FormFrameRightBorder { FormFrame = this };
		}

		public Form Form { get; private set; }
		public FormFrameCaption Caption { get; private set; }
		public FormFrameTopBorder TopBorder { get; private set; }
		public FormFrameBottomBorder BottomBorder { get; private set; }
		public FormFrameLeftBorder LeftBorder { get; private set; }
		public FormFrameRightBorder RightBorder { get; private set; }
	}

	/// <summary>A part of a form frame.</summary>
	public abstract partial class FormFramePart : Control
	{
		public FormFrame FormFrame { get; set; }
	}

	public partial class FormFrameCaption : FormFramePart
	{
		/// <summary>Whether the caption lies in the window's non-client area, above the client area.</summary>
		public bool IncludeInNonClientArea { get; set; }
	}

	public partial class FormFrameTopBorder : FormFramePart
	{
	}

	public partial class FormFrameBottomBorder : FormFramePart
	{
	}

	public partial class FormFrameLeftBorder : FormFramePart
	{
	}

	public partial class FormFrameRightBorder : FormFramePart
	{
	}
}
