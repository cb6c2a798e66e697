/*
 * One stroke: pen settings fixed at construction plus a growing list of points.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace Elegant.Ui.Samples.ScribbleSample
{
	/// <summary>
	/// The Points getter returns the live list, which callers append to while the stroke is drawn.
	/// </summary>
	internal class Polyline
	{
		public Polyline(DashStyle dashStyle, Color color, float width, LineJoin lineJoinStyle, LineCap startCap, LineCap endCap, DashCap dashCap)
		{
			_dashStyle=dashStyle;
			_color=color;
			_width=width;
			_lineJoinStyle=lineJoinStyle;
			_startCap=startCap;
			_endCap=endCap;
			_dashCap=dashCap;
		}

		public float Width
		{
			get { return _width; }
		}

		public LineCap StartCap
		{
			get { return _startCap; }
		}

		public LineCap EndCap
		{
			get { return _endCap; }
		}

		public DashCap DashCap
		{
			get { return _dashCap; }
		}

		public LineJoin LineJoinStyle
		{
			get { return _lineJoinStyle; }
		}

		public DashStyle DashStyle
		{
			get { return _dashStyle; }
		}

		public Color Color
		{
			get { return _color; }
		}

		public List<PointF> Points
		{
			get { return _points; }
		}

		/// <summary>
		/// Builds a new pen from the stored settings on each call and draws the points as connected
		/// segments. DrawLines needs at least two points, so a stroke with zero or one point draws
		/// nothing.
		/// </summary>
		public void Render(Graphics g)
		{
			if (_points.Count<2)
				return;

			// The pen is disposed after each render, so it never outlives the call.
			using (Pen pen=new Pen(_color, _width))
			{
				pen.DashStyle=_dashStyle;
				pen.LineJoin=_lineJoinStyle;
				pen.StartCap=_startCap;
				pen.EndCap=_endCap;
				pen.DashCap=_dashCap;
				g.DrawLines(pen, _points.ToArray());
			}
		}

		private readonly LineJoin _lineJoinStyle;
		private readonly DashStyle _dashStyle;
		private readonly Color _color;
		private readonly float _width;
		private readonly LineCap _startCap;
		private readonly LineCap _endCap;
		private readonly DashCap _dashCap;
		private readonly List<PointF> _points=new List<PointF>();
	}
}
