/*
 * Hosts a control on a design surface inside a 6-pixel frame. The frame paints as a hatch when the
 * wrapper is the surface's selected control and as a dotted outline otherwise, and a resize
 * gripper shows in the bottom-right corner only while selected. Preview mouse handlers select the
 * wrapper on any press, drag it with the left button and mark events aimed at the hosted control
 * as handled. A shared context menu forwards delete and properties requests to the
 * DesignerSurface.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    internal class DesignerControlWrapper : Control
    {
        /// <summary>
        /// One menu serves every wrapper, so the click handlers recover the wrapper it was opened
        /// on from ContextMenuControl.
        /// </summary>
        private static ContextMenu _contextMenu;

        private readonly DesignerControlResizeGripper _resizeGripper;


        /// <summary>
        /// Frame thickness on each side, so a wrapper is twice this larger than its control in each
        /// dimension.
        /// </summary>
        public static readonly Size BorderAdornmentsSize = new Size(6, 6);
        public readonly Control TheControl;
        public readonly DesignerSurface DesignerSurface;
        private Point _controlMoveOriginalPointerOffset;
        private bool _moving;

        static DesignerControlWrapper()
        {
            _contextMenu = new ContextMenu();

            Button deleteButton = new Button();
            deleteButton.Text = "Delete";
            deleteButton.Click += DeleteButton_Click;
            _contextMenu.Items.Add(deleteButton);

            Button propertiesButton = new Button();
            propertiesButton.Text = "Properties";
            propertiesButton.Click += PropertiesButton_Click;
            _contextMenu.Items.Add(propertiesButton);
        }

        private static void PropertiesButton_Click(object sender, EventArgs e)
        {
            DesignerControlWrapper dcw = (DesignerControlWrapper)_contextMenu.ContextMenuControl;
            dcw.DesignerSurface.RequestShowProperties();
        }

        private static void DeleteButton_Click(object sender, EventArgs e)
        {
            DesignerControlWrapper dcw = (DesignerControlWrapper)_contextMenu.ContextMenuControl;
            dcw.DesignerSurface.RemoveControl(dcw);
        }

        public DesignerControlWrapper(Control theControl, DesignerSurface designerSurface)
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            BackColor = Color.Transparent;

            TheControl = theControl;
            DesignerSurface = designerSurface;

            SuspendLayout();
            try
            {
                Controls.Add(TheControl);

                _resizeGripper = new DesignerControlResizeGripper(this);
                Controls.Add(_resizeGripper);
            }
            finally
            {
                ResumeLayout(false);
            }

            ContextPopupMenu = _contextMenu;

            // Example: a 100x50 control gives a 112x62 wrapper.
            Size = TheControl.Size + BorderAdornmentsSize + BorderAdornmentsSize;
        }

        /// <summary>
        /// Places the control at (6, 6), filling all but the frame, and gives the gripper empty
        /// bounds when the wrapper is not selected.
        /// </summary>
        protected override void OnLayout(LayoutEventArgs levent)
        {
            // Place the control itself offsetting by BorderAdornmentsSize.
            TheControl.Bounds = new Rectangle(new Point(BorderAdornmentsSize), Size - BorderAdornmentsSize - BorderAdornmentsSize);

            // If selected show the resize gripper, otherwise - hide.
            if (Selected)
            {
                // For a 112x62 wrapper the gripper is the 6x6 square starting at (106, 56).
                _resizeGripper.Bounds = new Rectangle(new Point(Width - BorderAdornmentsSize.Width, Height - BorderAdornmentsSize.Height), BorderAdornmentsSize);
            }
            else
            {
                _resizeGripper.Bounds = Rectangle.Empty;
            }
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            base.OnSizeChanged(e);

            // Relayout keeps the control and gripper in step when the gripper or a move changes
            // Size.
            PerformLayout();
        }

        protected override void OnPaintForeground(PaintEventArgs e)
        {
            if (Selected)
            {
                using (HatchBrush hatchBrush = new HatchBrush(HatchStyle.DarkUpwardDiagonal, Color.Black, Color.Transparent))
                {
                    e.Graphics.FillRectangle(hatchBrush, ClientRectangle);
                }
                using (SolidBrush brush = new SolidBrush(Color.White))
                {
                    // The white fill over the control's bounds leaves the hatch visible only in
                    // the frame band.
                    e.Graphics.FillRectangle(brush, TheControl.Bounds);
                }
            }
            else
            {
                Pen pen = new Pen(Color.Black);
                pen.DashStyle = DashStyle.Dot;
                Rectangle clientRect = ClientRectangle;
                clientRect.Width -= 1;
                clientRect.Height -= 1;
                e.Graphics.DrawRectangle(pen, clientRect);
            }
        }

        protected override void OnPreviewMouseDown(PreviewMouseEventArgs e)
        {
            // Selection runs before the left-button check, so a right or middle press also selects
            // the wrapper.
            DesignerSurface.SelectControl(this);

            if (e.Button != MouseButtons.Left)
            {
                return;
            }

            // Events whose target is the hosted control or any of its descendants are marked
            // handled, and the other preview handlers repeat this test.
            if (e.Target == TheControl || IsChild(TheControl, e.Target))
            {
                e.Handled = true;
            }

            // If the target is not the resize gripper - meant to be moving the control.
            if (e.Target != _resizeGripper)
            {
                // A press on the gripper starts no move, which leaves resizing to the gripper's
                // own handlers. The stored offset is subtracted from the cursor on every move.
                _controlMoveOriginalPointerOffset = new Point(e.X, e.Y);
                _moving = true;
                Capture = true;
            }
        }

        protected override void OnPreviewMouseUp(PreviewMouseEventArgs e)
        {
            if (e.Button != MouseButtons.Left)
            {
                return;
            }

            if (e.Target == TheControl || IsChild(TheControl, e.Target))
            {
                e.Handled = true;
            }

            // Finish moving
            if (_moving)
            {
                _moving = false;
                Capture = false;
            }
        }

        protected override void OnPreviewMouseMove(PreviewMouseEventArgs e)
        {
            if (e.Target == TheControl || IsChild(TheControl, e.Target))
            {
                e.Handled = true;
            }

            if (_moving)
            {
                // Example: offset (10, 5) with the cursor at (200, 100) in surface coordinates
                // puts the wrapper at (190, 95).
                Point newLocation = DesignerSurface.PointToClient(Cursor.Position) - new Size(_controlMoveOriginalPointerOffset);
                Location = newLocation;
                DesignerSurface.Invalidate();
            }
        }

        protected override void OnPreviewMouseEnter(PreviewEventArgs e)
        {
            if (e.Target == TheControl || IsChild(TheControl, e.Target))
            {
                e.Handled = true;
            }
        }

        protected override void OnPreviewMouseLeave(PreviewEventArgs e)
        {
            if (e.Target == TheControl || IsChild(TheControl, e.Target))
            {
                e.Handled = true;
            }
        }

        protected override void OnPreviewMouseDoubleClick(PreviewMouseEventArgs e)
        {
            DesignerSurface.RequestShowProperties();
            e.Handled = true;
        }

        protected override void OnPreviewMouseClick(PreviewMouseEventArgs e)
        {
            // Every click is marked handled, whatever its target.
            e.Handled = true;
        }

        public bool Selected
        {
            get
            {
                // Selection is not stored here but read from the surface on each call.
                return DesignerSurface.SelectedControl == this;
            }
        }

        public void OnSelectionChanged()
        {
            // Both calls are needed because selection changes the frame painting and the gripper
            // bounds. BringToFront then draws the selected wrapper above any overlapping ones.
            Invalidate();
            PerformLayout();

            if (Selected)
            {
                BringToFront();
            }
        }
    }
}
