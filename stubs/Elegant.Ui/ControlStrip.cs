// Stand-in for the Elegant.Ui library (not in the repository): the control strip, a row or column
// of controls.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	[Flags]
	public enum ControlStylesEx
	{
		None = 0,
		HideOverflowButton = 1,
	}

	/// <summary>Lays out its controls one after another in its flow direction.</summary>
	public partial class ControlStrip : Control
	{
		public FlowDirection FlowDirection { get; set; }

		/// <summary>Whether the strip's controls get their window handles even when hidden.</summary>
		public virtual bool ChildControlsAlwaysHaveHandle
		{
			get { return false; }
		}

		public void SetStyleEx(ControlStylesEx style, bool value)
		{
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			if (ChildControlsAlwaysHaveHandle && IsHandleCreated)
				e.Control.CreateControl();
		}

		protected override void OnHandleCreated(EventArgs e)
		{
			base.OnHandleCreated(e);
			if (ChildControlsAlwaysHaveHandle)
			{
				foreach (System.Windows.Forms.Control control in Controls)
					control.CreateControl();
			}
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			bool vertical = FlowDirection == FlowDirection.TopDown || FlowDirection == FlowDirection.BottomUp;
			int position = vertical ? Padding.Top : Padding.Left;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				Size size = control.AutoSize ? control.GetPreferredSize(Size.Empty) : control.Size;
				if (vertical)
					control.SetBounds(Padding.Left + control.Margin.Left, position + control.Margin.Top, size.Width, size.Height);
				else
					control.SetBounds(position + control.Margin.Left, Padding.Top + control.Margin.Top, size.Width, size.Height);
				position += vertical ? size.Height + control.Margin.Vertical : size.Width + control.Margin.Horizontal;
			}
		}
	}
}
