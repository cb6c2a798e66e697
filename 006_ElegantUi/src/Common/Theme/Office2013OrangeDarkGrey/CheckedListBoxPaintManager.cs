/*
 * Paints the check box of each item in a checked list box for this theme by choosing a skin glyph
 * key from the item's check state and hover flag and rendering that glyph. It also reports the
 * check box size from the small-image check box skin and a fixed gap before the item text.
 */
using System.Windows.Forms;
using System.Drawing;

namespace Elegant.Ui.Common.Theme.Office2013OrangeDarkGrey
{
    public class CheckedListBoxPaintManager : ListBoxPaintManager, ICheckedListBoxPaintManager
    {
        public void PaintItemCheckBox(CheckedListBox listBox, CheckedListBoxItemControl itemControl, object item, int itemIndex, bool isSelected, bool isHovered, CheckState checkState, Graphics g, Rectangle rect)
        {
            string skinKey;
            // Checked and Indeterminate each have a hovered and a plain key. Every other state
            // falls to the Normal key. The selection flag does not affect which key is chosen.
            if(checkState == CheckState.Checked)
            {
                if(isHovered)
                {
                    skinKey = "CheckBox.SmallImage.CheckedHovered.Check";
                }
                else
                {
                    skinKey = "CheckBox.SmallImage.Checked.Check";
                }
            }
            else if(checkState == CheckState.Indeterminate)
            {
                if(isHovered)
                {
                    skinKey = "CheckBox.SmallImage.IndeterminatedHovered.Check";
                }
                else
                {
                    skinKey = "CheckBox.SmallImage.Indeterminated.Check";
                }
            }
            else
            {
                skinKey = "CheckBox.SmallImage.Normal.Check";
                // The Normal key is set first and is replaced only when the item is hovered, so an
                // unchecked, unhovered item renders the Normal glyph.
                if(isHovered)
                {
                    skinKey = "CheckBox.SmallImage.Hovered.Check";
                }
            }
            // The glyph is drawn into the rectangle the caller passes, using the item control as
            // the render target.
            SkinManager.GetGlyph(skinKey).Render(itemControl, g, rect);
        }

        public Size GetItemCheckBoxSize(CheckedListBox listBox)
        {
            // The cast assumes the "CheckBox.SmallImage" skin is a CheckBoxSkin. The size does not
            // depend on the list box passed in.
            var skin = (CheckBoxSkin)SkinManager.GetSkin("CheckBox.SmallImage");
            return skin.CheckSize;
        }

        public int DistanceBetweenCheckBoxAndText
        {
            get { return 2; }
        }
    }
}
