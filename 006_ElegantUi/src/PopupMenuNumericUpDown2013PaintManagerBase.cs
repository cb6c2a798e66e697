/*
 * Supplies layout values and drawing for a numeric up-down editor hosted in a popup menu with a
 * 2013-style look. The selection and image box glyphs are built on first draw and then reused for
 * every later call on the same manager. The derived class supplies only the image box glyph
 * padding. Up/down button backgrounds are chosen by button state and cached per bitmap, so each
 * bitmap is wrapped in a glyph once. Arrow images are picked by direction and enabled state.
 */
using System.Collections.Generic;
using System.Windows.Forms;
using System.Drawing;

namespace Elegant.Ui
{
    public abstract class PopupMenuNumericUpDown2013PaintManagerBase : Elegant.Ui.CommonFiles.NumericUpDownPaintManagerBase, IPopupMenuNumericUpDownPaintManager
    {
        /// <summary>
        /// The cache is keyed by bitmap instance. A cached glyph keeps the padding it was created
        /// with on its first lookup.
        /// </summary>
        private readonly Dictionary<Bitmap, Glyph> _glyphs = new Dictionary<Bitmap, Glyph>();

        private TextureGlyph _selectionGlyph;
        private TextureGlyph _imageBoxGlyph;

        protected abstract Padding ImageBoxGlyphLayoutPadding { get; }

        #region IPopupMenuNumericUpDownPaintManager implementation
        public override System.Windows.Forms.Padding GetEditorAreaSpace(InputControlWithLabel control)
        {
            // This gives one pixel of space on the left and right of the editor area and two
            // pixels above and below it.
            return new Padding(1, 2, 1, 2);
        }

        public int DefaultImageBoxWidth
        {
            get { return 25; }
        }

        public System.Windows.Forms.Padding ImageMargin
        {
            get { return new Padding(2, 2, 7, 1); }
        }

        /// <summary>
        /// Правый отступ у контентного бокса
        /// </summary>
        public int ImageBoxRightMargin
        {
            get { return 9; }
        }

        public void DrawSelection(Control control, PaintEventArgs e)
        {
            // The selection glyph is created on the first draw, with a 3-pixel border on every
            // side, and is reused after that.
            if(_selectionGlyph == null)
            {
                _selectionGlyph = new TextureGlyph(Properties.Resources.PopupMenuItemSelection, new Padding(3));
            }
            _selectionGlyph.Render(control, e.Graphics, control.ClientRectangle);
        }

        public void DrawImageBox(Control control, PaintEventArgs e, Rectangle bounds)
        {
            if(_imageBoxGlyph == null)
            {
                // ImageBoxGlyphLayoutPadding is read only when the glyph is first created. Values
                // the derived class returns later are not applied to the cached glyph.
                _imageBoxGlyph = new TextureGlyph(Properties.Resources.PopupMenuImageBoxBackground, ImageBoxGlyphLayoutPadding);
            }
            _imageBoxGlyph.Render(control, e.Graphics, bounds);
        }

        public override System.Windows.Forms.Padding GetPadding(System.Windows.Forms.Control control)
        {
            return new System.Windows.Forms.Padding(9, 1, 3, 1);
        }
        #endregion IPopupMenuNumericUpDownPaintManager implementation

        #region NumericUpDownPaintManagerBase implementation
        protected override Glyph GetUpDownButtonGlyph(NumericUpDownButton button)
        {
            Bitmap bitmap;
            // Every state uses a 3-pixel padding except Disabled, which resets it to
            // Padding.Empty.
            Padding padding = new Padding(3);

            switch(button.State)
            {
                case NumericUpDownButtonState.Disabled:
                    {
                        bitmap = Properties.Resources.ButtonDisabled;
                        padding = Padding.Empty;
                        break;
                    }

                case NumericUpDownButtonState.Hovered:
                    {
                        bitmap = button.IsUpButton ? Properties.Resources.ButtonHovered : Properties.Resources.ButtonHovered;
                        break;
                    }

                case NumericUpDownButtonState.Pressed:
                    {
                        bitmap = button.IsUpButton ? Properties.Resources.ButtonPressing : Properties.Resources.ButtonPressing;
                        break;
                    }

                default:
                    {
                        bitmap = button.IsUpButton ? Properties.Resources.ButtonNormal : Properties.Resources.ButtonNormal;
                        break;
                    }
            }

            Glyph result;
            // The glyph is looked up by the chosen bitmap. On a miss, a new glyph is built with
            // the state's padding and stored, so later calls that return the same bitmap instance
            // skip the construction.
            if(!_glyphs.TryGetValue(bitmap, out result))
            {
                result = new TextureGlyph(bitmap, padding);
                _glyphs[bitmap] = result;
            }
            return result;
        }

        protected override Image GetUpDownButtonArrow(NumericUpDownButton button)
        {
            // Up buttons use the up-arrow images and all other buttons use the drop-down arrow
            // images. Enabled selects the normal image, and disabled selects the disabled one.
            return button.IsUpButton
                ? (button.Enabled ? Properties.Resources.UpArrowNormal : Properties.Resources.UpArrowDisabled)
                : (button.Enabled ? Properties.Resources.DropDownArrowNormal : Properties.Resources.DropDownArrowDisabled);
        }
        #endregion NumericUpDownPaintManagerBase implementation
    }
}
