// Stand-in for the Elegant.Ui library (not in the repository): the list of items the user pins.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A list of items, such as recent files, that the user can pin to its top.</summary>
	[ToolboxItem(true)]
	public partial class PinList : Control
	{
		private readonly ListBox _list = new ListBox();

		public PinList()
		{
			_list.Dock = DockStyle.Fill;
			_list.BorderStyle = BorderStyle.None;
			Controls.Add(_list);
			Size = new Size(200, 150);
		}
	}
}
