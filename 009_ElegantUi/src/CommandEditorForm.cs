/*
 * Shows a dialog that lists the commands registered in CommandManager and lets the user add,
 * remove and (in selection mode) pick one. The constructor first reloads the registered commands
 * from the project's commands class, then binds the grid to CommandManager.Commands, so grid rows
 * are the live Command objects. Add and Remove change only the registered commands. OK or a row
 * double-click writes those changes back into the commands class in source. Escape closes without
 * writing anything.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
    /// <summary>
    /// Represents the commands editor form.
    /// </summary>
    internal class CommandEditorForm : Form
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private IContainer components;
        private Panel panel1;
        private Label label1;
        private DataGridView CommandsGridView;
        private DataGridViewTextBoxColumn NameColumn;
        private Button OkButton;
        private Button RemoveCommandButton;
        private Button AddCommandButton;
        private BindingSource CommandsBindingSource;

        /// <summary>
        /// Only when this is true does OK store the single selected row in SelectedCommand;
        /// otherwise SelectedCommand stays null.
        /// </summary>
        private readonly bool _CommandSelectionMode;
        private IServiceProvider _ServiceProvider;
        private Command _SelectedCommand;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">Specifies the value of object disposing.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code
        /// <summary>
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new Container();
            this.panel1 = new Panel();
            this.OkButton = new Button();
            this.RemoveCommandButton = new Button();
            this.AddCommandButton = new Button();
            this.label1 = new Label();
            this.CommandsGridView = new DataGridView();
            this.NameColumn = new DataGridViewTextBoxColumn();
            this.CommandsBindingSource = new BindingSource(this.components);
            this.panel1.SuspendLayout();
            ((ISupportInitialize)(this.CommandsGridView)).BeginInit();
            ((ISupportInitialize)(this.CommandsBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // panel1
            // 
            this.panel1.Controls.Add(this.OkButton);
            this.panel1.Controls.Add(this.RemoveCommandButton);
            this.panel1.Controls.Add(this.AddCommandButton);
            this.panel1.Dock = DockStyle.Bottom;
            this.panel1.Location = new Point(0, 368);
            this.panel1.Name = "panel1";
            this.panel1.Size = new Size(474, 49);
            this.panel1.TabIndex = 0;
            // 
            // OkButton
            // 
            this.OkButton.FlatStyle = FlatStyle.System;
            this.OkButton.Location = new Point(387, 14);
            this.OkButton.Name = "OkButton";
            this.OkButton.Size = new Size(75, 23);
            this.OkButton.TabIndex = 0;
            this.OkButton.Text = "OK";
            this.OkButton.UseVisualStyleBackColor = true;
            this.OkButton.Click += new EventHandler(this.OkButton_Click);
            // 
            // RemoveCommandButton
            // 
            this.RemoveCommandButton.FlatStyle = FlatStyle.System;
            this.RemoveCommandButton.Location = new Point(131, 14);
            this.RemoveCommandButton.Name = "RemoveCommandButton";
            this.RemoveCommandButton.Size = new Size(159, 23);
            this.RemoveCommandButton.TabIndex = 3;
            this.RemoveCommandButton.Text = "Remove selected command(s)";
            this.RemoveCommandButton.UseVisualStyleBackColor = true;
            this.RemoveCommandButton.Click += new EventHandler(this.RemoveCommandButton_Click);
            // 
            // AddCommandButton
            // 
            this.AddCommandButton.FlatStyle = FlatStyle.System;
            this.AddCommandButton.Location = new Point(21, 14);
            this.AddCommandButton.Name = "AddCommandButton";
            this.AddCommandButton.Size = new Size(104, 23);
            this.AddCommandButton.TabIndex = 2;
            this.AddCommandButton.Text = "Add Command...";
            this.AddCommandButton.UseVisualStyleBackColor = true;
            this.AddCommandButton.Click += new EventHandler(this.AddCommandButton_Click);
            // 
            // label1
            // 
            this.label1.BackColor = SystemColors.ActiveCaption;
            this.label1.Dock = DockStyle.Top;
            this.label1.ForeColor = SystemColors.ActiveCaptionText;
            this.label1.Location = new Point(0, 0);
            this.label1.Name = "label1";
            this.label1.Size = new Size(474, 20);
            this.label1.TabIndex = 0;
            this.label1.Text = "Registered Commands";
            this.label1.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // CommandsGridView
            // 
            this.CommandsGridView.AllowUserToAddRows = false;
            this.CommandsGridView.AllowUserToDeleteRows = false;
            this.CommandsGridView.AllowUserToResizeRows = false;
            this.CommandsGridView.AutoGenerateColumns = false;
            this.CommandsGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
            this.CommandsGridView.BackgroundColor = SystemColors.Window;
            this.CommandsGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.CommandsGridView.Columns.AddRange(new DataGridViewColumn[] {
            this.NameColumn});
            this.CommandsGridView.DataSource = this.CommandsBindingSource;
            this.CommandsGridView.Dock = DockStyle.Fill;
            this.CommandsGridView.Location = new Point(0, 20);
            this.CommandsGridView.Name = "CommandsGridView";
            this.CommandsGridView.ReadOnly = true;
            this.CommandsGridView.RowHeadersVisible = false;
            this.CommandsGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            this.CommandsGridView.Size = new Size(474, 348);
            this.CommandsGridView.StandardTab = true;
            this.CommandsGridView.TabIndex = 1;
            this.CommandsGridView.SelectionChanged += new EventHandler(this.CommandsGridView_SelectionChanged);
            this.CommandsGridView.MouseDoubleClick += new MouseEventHandler(this.CommandsGridView_MouseDoubleClick);
            // 
            // NameColumn
            // 
            this.NameColumn.DataPropertyName = "Name";
            this.NameColumn.HeaderText = "Name";
            this.NameColumn.Name = "NameColumn";
            this.NameColumn.ReadOnly = true;
            // 
            // CommandEditorForm
            // 
            this.AcceptButton = OkButton;
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(474, 417);
            this.Controls.Add(this.CommandsGridView);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.panel1);
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "CommandEditorForm";
            this.ShowIcon = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Commands Designer";
            this.panel1.ResumeLayout(false);
            ((ISupportInitialize)(this.CommandsGridView)).EndInit();
            ((ISupportInitialize)(this.CommandsBindingSource)).EndInit();
            this.ResumeLayout(false);

        }
        #endregion

        public CommandEditorForm(bool commandSelectionMode, string selectedCommandName, IServiceProvider provider)
        {
            // This runs before the controls exist so the grid binds to the commands read from
            // code; if the commands class cannot be read, the registered commands are left as they
            // were.
            CommandCodeDesignerHelper.ReflectChangesFromCode(provider);
            Text = CommandCodeDesignerHelper.CommandEditorTitle;

            _CommandSelectionMode = commandSelectionMode;
            _ServiceProvider = provider;
            InitializeComponent();

            CommandsGridView.AutoGenerateColumns = false;
            BindCommands();

            // When the given name matches no registered command, the grid keeps its default
            // position.
            Command selectedCommand = CommandManager.FindCommandByName(selectedCommandName);
            if (selectedCommand != null)
            {
                CommandsBindingSource.Position = CommandsBindingSource.IndexOf(selectedCommand);
            }
        }

        private void BindCommands()
        {
            CommandsBindingSource.DataSource = CommandManager.Commands;
        }

        private void AddCommandButton_Click(object sender, EventArgs e)
        {
            AddCommandForm form = new AddCommandForm(_ServiceProvider);
            if (form.ShowDialog(this) != DialogResult.OK)
            {
                return;
            }

            // The typed name becomes a new Command, and its index in the bound list is used to
            // select its row.
            CommandsBindingSource.Position = CommandsBindingSource.IndexOf(new Command(form.NameTextBox.Text));
        }

        private void RemoveCommandButton_Click(object sender, EventArgs e)
        {
            // Disposing is also how the helper drops commands that are missing from code; the
            // source file is only edited later, when OK calls ReflectChangesToCode.
            foreach (DataGridViewRow row in CommandsGridView.SelectedRows)
            {
                ((Command)row.DataBoundItem).Dispose();
            }
        }

        private void CommandsGridView_SelectionChanged(object sender, EventArgs e)
        {
            // A multi-row selection disables OK, because selection mode can return just one
            // command.
            if (CommandsGridView.SelectedRows.Count > 1)
            {
                OkButton.Enabled = false;
            }
            else
            {
                OkButton.Enabled = true;
            }
        }

        public Command SelectedCommand
        {
            get
            {
                return _SelectedCommand;
            }
        }


        #region Process buttons clicks

        private void OkButton_Click(object sender, EventArgs e)
        {
            ProcessOkButtonClick();
        }

        private void ProcessOkButtonClick()
        {
            // Code is updated before the dialog closes; Escape skips this, so changes stay only in
            // CommandManager.
            CommandCodeDesignerHelper.ReflectChangesToCode(_ServiceProvider);
            DialogResult = DialogResult.OK;

            // setting the selected command instance.
            if (_CommandSelectionMode && CommandsGridView.SelectedRows.Count == 1)
            {
                _SelectedCommand = (Command)CommandsGridView.SelectedRows[0].DataBoundItem;
            }

            this.Close();
        }
        #endregion

        protected override bool ProcessDialogKey(Keys keyData)
        {
            // Masking off the modifier bits lets Shift+Escape or Ctrl+Escape cancel too; the key
            // is still passed on to the base handler.
            Keys key = (keyData & Keys.KeyCode);
            if (key == Keys.Escape)
            {
                this.DialogResult = DialogResult.Cancel;
                this.Close();
            }

            return base.ProcessDialogKey(keyData);
        }

        private void CommandsGridView_MouseDoubleClick(object sender, MouseEventArgs e)
        {
            // HitTest returns -1 for the header or empty space, so only a double-click on a real
            // row acts as OK.
            int rowIndex = CommandsGridView.HitTest(e.X, e.Y).RowIndex;
            if (rowIndex == -1)
            {
                return;
            }

            ProcessOkButtonClick();
        }
    }
}
