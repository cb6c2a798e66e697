// Stand-in for the Elegant.Ui library (not in the repository): the paint managers of list boxes.
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>Base of the themes' list-box paint managers.</summary>
	public partial class ListBoxPaintManager
	{
	}

	/// <summary>Paints the check boxes of a checked list box's items.</summary>
	public interface ICheckedListBoxPaintManager
	{
		void PaintItemCheckBox(CheckedListBox listBox, CheckedListBoxItemControl itemControl, object item, int itemIndex, bool isSelected, bool isHovered, CheckState checkState, Graphics g, Rectangle rect);
		Size GetItemCheckBoxSize(CheckedListBox listBox);
		int DistanceBetweenCheckBoxAndText { get; }
	}

	/// <summary>The control an item of a checked list box is painted on.</summary>
	public partial class CheckedListBoxItemControl : Control
	{
	}
}
