/*
 * Builds a small fixed dialog whose OK button starts disabled and is checked again on every text
 * change. Enter and Escape map to OK and Cancel through AcceptButton and CancelButton, and
 * NameTextBox is public so the caller can read the accepted name.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
    /// <summary>
    /// Asks for the name of a new command. OK is enabled only for a valid identifier that names no
    /// registered command; the caller creates the command.
    /// </summary>
    internal class AddCommandForm : Form
    {
        private Label NameLabel;
        public System.Windows.Forms.TextBox NameTextBox;
        private Button OkButton;
        private Button CancelDialogButton;

        private readonly IServiceProvider _ServiceProvider;

        private void InitializeComponent()
        {
            this.NameLabel = new Label();
            this.NameTextBox = new System.Windows.Forms.TextBox();
            this.OkButton = new Button();
            this.CancelDialogButton = new Button();
            this.SuspendLayout();
            // 
            // NameLabel
            // 
            this.NameLabel.Location = new Point(12, 15);
            this.NameLabel.Name = "NameLabel";
            this.NameLabel.Size = new Size(100, 20);
            this.NameLabel.Text = "Command name:";
            // 
            // NameTextBox
            // 
            this.NameTextBox.Location = new Point(115, 15);
            this.NameTextBox.Name = "NameTextBox";
            this.NameTextBox.Size = new Size(185, 20);
            this.NameTextBox.TabIndex = 0;
            this.NameTextBox.TextChanged += new EventHandler(this.NameTextBox_TextChanged);
            // 
            // OkButton
            // 
            this.OkButton.DialogResult = DialogResult.OK;
            this.OkButton.Enabled = false;
            this.OkButton.Location = new Point(144, 50);
            this.OkButton.Name = "OkButton";
            this.OkButton.Size = new Size(75, 23);
            this.OkButton.TabIndex = 1;
            this.OkButton.Text = "OK";
            // 
            // CancelDialogButton
            // 
            this.CancelDialogButton.DialogResult = DialogResult.Cancel;
            this.CancelDialogButton.Location = new Point(225, 50);
            this.CancelDialogButton.Name = "CancelDialogButton";
            this.CancelDialogButton.Size = new Size(75, 23);
            this.CancelDialogButton.TabIndex = 2;
            this.CancelDialogButton.Text = "Cancel";
            // 
            // AddCommandForm
            // 
            this.AcceptButton = this.OkButton;
            this.CancelButton = this.CancelDialogButton;
            this.ClientSize = new Size(312, 85);
            this.Controls.Add(this.NameLabel);
            this.Controls.Add(this.NameTextBox);
            this.Controls.Add(this.OkButton);
            this.Controls.Add(this.CancelDialogButton);
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "AddCommandForm";
            this.ShowIcon = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Add Command";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        public AddCommandForm(IServiceProvider serviceProvider)
        {
            _ServiceProvider = serviceProvider;
            InitializeComponent();
        }

        private void NameTextBox_TextChanged(object sender, EventArgs e)
        {
            // The name becomes a field of the commands class, so it must be an identifier of the
            // project's language, and command names are unique.
            string name = NameTextBox.Text;
            // Both conditions must hold. The identifier check uses the service provider passed to
            // the constructor, and the lookup rejects any name already registered, so OK can
            // switch off again while typing.
            OkButton.Enabled = CommandCodeDesignerHelper.IsValidIdentifier(_ServiceProvider, name) &&
                CommandManager.FindCommandByName(name) == null;
        }
    }
}
