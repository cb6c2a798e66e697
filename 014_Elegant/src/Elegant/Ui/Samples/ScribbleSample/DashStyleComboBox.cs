/*
 * A read-only, owner-drawn combo box that shows each DashStyle item as its name with a sample line
 * beneath it. Each row is one text line tall plus 20 pixels of room for the sample.
 */
using System.Windows.Forms;
using System.Drawing;
using System.CodeDom.Compiler;
using System.Drawing.Imaging;
using Elegant.Ui.Samples.ScribbleSample.Properties;
using System.Drawing.Drawing2D;
using System.ComponentModel;

namespace Elegant.Ui.Samples.ScribbleSample
{
	internal class DashStyleComboBox : ComboBox
	{
		public DashStyleComboBox()
		{
			DrawMode=DrawMode.OwnerDrawFixed;
			ItemHeight=Font.Height+20;
			Editable=false;
		}

		protected override void OnDrawItem(DrawComboBoxItemEventArgs e)
		{
			if (e.IsSelected)
			{
				e.PaintSelectedBackground();
			}
			else
			{
				e.PaintNormalBackground();
			}

			Rectangle r=e.Bounds;
			r.Height=Font.Height;

			using (Brush brush=new SolidBrush(e.TextColor))
			{
				e.Graphics.DrawString(Items[e.ItemIndex].ToString(), Font, brush, r);
			}
			using (Pen pen=new Pen(SystemColors.ControlText, 3))
			{
				pen.DashStyle=(DashStyle)Items[e.ItemIndex];
				e.Graphics.DrawLine(pen, r.Left+5, r.Bottom+5, r.Right-5, r.Bottom+5);
			}
		}

		/// <summary>
		/// Hidden from designer serialization; items are expected to be added in code.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public new ComboBoxItemCollection Items
		{
			get { return base.Items; }
		}
	}
}
