/*
 * Holds the shared list of polylines in the order they were added and renders them in that order,
 * so later strokes paint over earlier ones. Changed is raised only by AddPolyline and
 * ClearPolylines; points appended to a polyline already in the list raise nothing.
 */
using System;
using System.Collections.Generic;
using System.Drawing;

namespace Elegant.Ui.Samples.ScribbleSample
{
	internal class Drawing
	{
		public void AddPolyline(Polyline polyline)
		{
			_polylines.Add(polyline);
			OnChanged();
		}

		public int PolylinesCount
		{
			get { return _polylines.Count; }
		}

		private void OnChanged()
		{
			if (Changed!=null)
			{
				Changed(this, EventArgs.Empty);
			}
		}

		public void ClearPolylines()
		{
			_polylines.Clear();

			OnChanged();
		}

		public event EventHandler Changed;
		public void Render(Graphics g)
		{
			foreach (Polyline polyline in _polylines)
			{
				polyline.Render(g);
			}
		}
		private readonly List<Polyline> _polylines=new List<Polyline>();
	}
}
