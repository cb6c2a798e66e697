/*
 * Lets the user drag a small box to resize a DesignerControlWrapper. A left press records the
 * screen cursor position and the wrapper's size, and each move while sizing sets the wrapper size
 * to that size plus the cursor's travel. A left release ends sizing. Mouse capture keeps moves
 * arriving after the cursor leaves the small box.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    internal class DesignerControlResizeGripper : Control
    {
        private readonly DesignerControlWrapper _wrapper;

        private Size _controlOriginalSize;
        private Point _originalCursorPosition;
        private bool _sizing;

        public DesignerControlResizeGripper(DesignerControlWrapper wrapper)
        {
            _wrapper = wrapper;
            Cursor = Cursors.SizeNWSE;
        }

        protected override void OnPaintForeground(PaintEventArgs e)
        {
            using (SolidBrush brush = new SolidBrush(Color.White))
            {
                e.Graphics.FillRectangle(brush, ClientRectangle);
            }

            Rectangle clientRect = ClientRectangle;
            // Shrinking by one pixel keeps the right and bottom edges of the outline inside the
            // client area, since DrawRectangle covers one pixel beyond the width and height.
            clientRect.Width -= 1;
            clientRect.Height -= 1;
            e.Graphics.DrawRectangle(new Pen(Color.Black), clientRect);
        }

        protected override void OnPreviewMouseDown(PreviewMouseEventArgs e)
        {
            if (e.Button != MouseButtons.Left)
            {
                return;
            }

            // start resizing
            _originalCursorPosition = Cursor.Position;
            _controlOriginalSize = _wrapper.Size;
            _sizing = true;
            Capture = true;
        }

        protected override void OnPreviewMouseUp(PreviewMouseEventArgs e)
        {
            if (e.Button != MouseButtons.Left)
            {
                return;
            }

            // stop resizing
            if (_sizing)
            {
                _sizing = false;
                Capture = false;
            }
        }

        protected override void OnPreviewMouseMove(PreviewMouseEventArgs e)
        {
            // resizing
            if (_sizing)
            {
                // Screen coordinates are used because the gripper itself moves while the wrapper
                // grows. Example: a start size of 112x62 and a cursor moved by (20, -10) give
                // 132x52.
                Size offset = new Size(Cursor.Position) - new Size(_originalCursorPosition);
                Size newSize = _controlOriginalSize + offset;
                _wrapper.Size = newSize;
                _wrapper.DesignerSurface.Invalidate();
            }
        }
    }
}
