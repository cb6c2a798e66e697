/*
 * Shows an options dialog with a left navigation bar of four toggle buttons that share one radio
 * group, and one panel per button. Every panel starts hidden. Pressing a button shows its panel,
 * docks it to fill and brings it to the front. The constructor presses the Popular button so that
 * page shows first. OK and Cancel set the dialog result and are the accept and cancel buttons.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample
{
  /// <summary>
  /// Sample Options window
  /// </summary>
  public class OptionsForm : Form
  {
    private System.ComponentModel.IContainer components;

    /// <summary>
    /// Constructor
    /// </summary>
    public OptionsForm()
    {
      InitializeComponent();
      // Set after InitializeComponent, so the PressedChanged handler subscribed there is already
      // in place.
      PopularPageToggleButton.Pressed = true;
    }

    protected override void Dispose(bool disposing)
    {
      // The designer container is disposed only on the managed path, when disposing is true.
      if (disposing && (components != null))
      {
        components.Dispose();
      }
      base.Dispose(disposing);
    }

    #region Windows.Forms.Designer generated code

    /// <summary>
    /// Required method for Designer support - do not modify
    /// the contents of this method with the code editor.
    /// </summary>
    private void InitializeComponent()
    {
      this.formFrameSkinner1 = new Elegant.Ui.FormFrameSkinner();
      this.OptionsNavigationBar = new Elegant.Ui.NavigationBar();
      this.PopularPageToggleButton = new Elegant.Ui.ToggleButton();
      this.DisplayPageToggleButton = new Elegant.Ui.ToggleButton();
      this.ProofingPageToggleButton = new Elegant.Ui.ToggleButton();
      this.separator1 = new Elegant.Ui.Separator();
      this.ResourcesPageToggleButton = new Elegant.Ui.ToggleButton();
      this.PopularPagePanel = new Elegant.Ui.Panel();
      this.checkBox1 = new Elegant.Ui.CheckBox();
      this.numericUpDown1 = new Elegant.Ui.NumericUpDown();
      this.textBox1 = new Elegant.Ui.TextBox();
      this.DialogButtonsPanel = new Elegant.Ui.Panel();
      this.OkButton = new Elegant.Ui.Button();
      this.CancelBtn = new Elegant.Ui.Button();
      this.DisplayPagePanel = new Elegant.Ui.Panel();
      this.label1 = new Elegant.Ui.Label();
      this.ProofingPagePanel = new Elegant.Ui.Panel();
      this.label2 = new Elegant.Ui.Label();
      this.ResourcesPagePanel = new Elegant.Ui.Panel();
      this.label3 = new Elegant.Ui.Label();
      this.OptionsNavigationBar.SuspendLayout();
      this.PopularPagePanel.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.numericUpDown1)).BeginInit();
      this.DialogButtonsPanel.SuspendLayout();
      this.DisplayPagePanel.SuspendLayout();
      this.ProofingPagePanel.SuspendLayout();
      this.ResourcesPagePanel.SuspendLayout();
      this.SuspendLayout();
      // 
      // formFrameSkinner1
      // 
      this.formFrameSkinner1.Form = this;
      // 
      // OptionsNavigationBar
      // 
      this.OptionsNavigationBar.Controls.Add(this.PopularPageToggleButton);
      this.OptionsNavigationBar.Controls.Add(this.DisplayPageToggleButton);
      this.OptionsNavigationBar.Controls.Add(this.ProofingPageToggleButton);
      this.OptionsNavigationBar.Controls.Add(this.separator1);
      this.OptionsNavigationBar.Controls.Add(this.ResourcesPageToggleButton);
      this.OptionsNavigationBar.Dock = System.Windows.Forms.DockStyle.Left;
      this.OptionsNavigationBar.Id = "115c9382-c893-4d82-894a-edf4c854e725";
      this.OptionsNavigationBar.Location = new System.Drawing.Point(0, 0);
      this.OptionsNavigationBar.Name = "OptionsNavigationBar";
      this.OptionsNavigationBar.Size = new System.Drawing.Size(128, 366);
      this.OptionsNavigationBar.TabIndex = 1;
      this.OptionsNavigationBar.UseTabToNavigate = false;
      this.OptionsNavigationBar.WrapNavigation = false;
      // 
      // PopularPageToggleButton
      // 
      this.PopularPageToggleButton.Dock = System.Windows.Forms.DockStyle.Top;
      this.PopularPageToggleButton.Id = "e693e7e7-b158-480b-85f2-1713061201ed";
      this.PopularPageToggleButton.Location = new System.Drawing.Point(2, 2);
      this.PopularPageToggleButton.Name = "PopularPageToggleButton";
      this.PopularPageToggleButton.RadioGroupName = "NavigationBarToggleButtons";
      this.PopularPageToggleButton.Size = new System.Drawing.Size(124, 25);
      this.PopularPageToggleButton.TabIndex = 0;
      this.PopularPageToggleButton.Text = "Popular";
      this.PopularPageToggleButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.PopularPageToggleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
      this.PopularPageToggleButton.PressedChanged += new System.EventHandler(this.PopularPageToggleButton_PressedChanged);
      // 
      // DisplayPageToggleButton
      // 
      this.DisplayPageToggleButton.Id = "34e9abd3-a47f-420c-8548-1a90fd557799";
      this.DisplayPageToggleButton.Location = new System.Drawing.Point(2, 29);
      this.DisplayPageToggleButton.Name = "DisplayPageToggleButton";
      this.DisplayPageToggleButton.RadioGroupName = "NavigationBarToggleButtons";
      this.DisplayPageToggleButton.Size = new System.Drawing.Size(124, 25);
      this.DisplayPageToggleButton.TabIndex = 1;
      this.DisplayPageToggleButton.Text = "Display";
      this.DisplayPageToggleButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.DisplayPageToggleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
      this.DisplayPageToggleButton.PressedChanged += new System.EventHandler(this.DisplayPageToggleButton_PressedChanged);
      // 
      // ProofingPageToggleButton
      // 
      this.ProofingPageToggleButton.Id = "958b6cee-9d82-4cdd-ae37-5225335a7d46";
      this.ProofingPageToggleButton.Location = new System.Drawing.Point(2, 56);
      this.ProofingPageToggleButton.Name = "ProofingPageToggleButton";
      this.ProofingPageToggleButton.RadioGroupName = "NavigationBarToggleButtons";
      this.ProofingPageToggleButton.Size = new System.Drawing.Size(124, 25);
      this.ProofingPageToggleButton.TabIndex = 2;
      this.ProofingPageToggleButton.Text = "Proofing";
      this.ProofingPageToggleButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.ProofingPageToggleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
      this.ProofingPageToggleButton.PressedChanged += new System.EventHandler(this.ProofingPageToggleButton_PressedChanged);
      // 
      // separator1
      // 
      this.separator1.Id = "39424560-a8f8-40c5-b371-5a1061fe707b";
      this.separator1.Location = new System.Drawing.Point(2, 83);
      this.separator1.Name = "separator1";
      this.separator1.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
      this.separator1.Size = new System.Drawing.Size(124, 5);
      this.separator1.TabIndex = 3;
      // 
      // ResourcesPageToggleButton
      // 
      this.ResourcesPageToggleButton.Id = "436864ee-806c-4b0e-bdcd-4fbb380c276c";
      this.ResourcesPageToggleButton.Location = new System.Drawing.Point(2, 90);
      this.ResourcesPageToggleButton.Name = "ResourcesPageToggleButton";
      this.ResourcesPageToggleButton.RadioGroupName = "NavigationBarToggleButtons";
      this.ResourcesPageToggleButton.Size = new System.Drawing.Size(124, 25);
      this.ResourcesPageToggleButton.TabIndex = 4;
      this.ResourcesPageToggleButton.Text = "Resources";
      this.ResourcesPageToggleButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.ResourcesPageToggleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
      this.ResourcesPageToggleButton.PressedChanged += new System.EventHandler(this.ResourcesPageToggleButton_PressedChanged);
      // 
      // PopularPagePanel
      // 
      this.PopularPagePanel.Controls.Add(this.checkBox1);
      this.PopularPagePanel.Controls.Add(this.numericUpDown1);
      this.PopularPagePanel.Controls.Add(this.textBox1);
      this.PopularPagePanel.Id = "9a6ed59b-44d0-4baa-9735-f21466a92363";
      this.PopularPagePanel.Location = new System.Drawing.Point(138, 9);
      this.PopularPagePanel.Name = "PopularPagePanel";
      this.PopularPagePanel.Size = new System.Drawing.Size(300, 262);
      this.PopularPagePanel.TabIndex = 2;
      this.PopularPagePanel.Visible = false;
      // 
      // checkBox1
      // 
      this.checkBox1.Id = "507018b1-f4ac-4758-87e4-9cfe7e0b712e";
      this.checkBox1.Location = new System.Drawing.Point(16, 70);
      this.checkBox1.Name = "checkBox1";
      this.checkBox1.Size = new System.Drawing.Size(75, 23);
      this.checkBox1.TabIndex = 2;
      this.checkBox1.Text = "Some Flag";
      // 
      // numericUpDown1
      // 
      this.numericUpDown1.BackColor = System.Drawing.SystemColors.Window;
      this.numericUpDown1.Id = "f4795c63-c774-4be9-948a-139931c1dd89";
      this.numericUpDown1.InformativenessFixedLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel";
      this.numericUpDown1.LabelText = "Some Numeric Value";
      this.numericUpDown1.Location = new System.Drawing.Point(16, 45);
      this.numericUpDown1.Name = "numericUpDown1";
      this.numericUpDown1.Size = new System.Drawing.Size(176, 21);
      this.numericUpDown1.TabIndex = 1;
      this.numericUpDown1.TextEditorWidth = 51;
      // 
      // textBox1
      // 
      this.textBox1.BackColor = System.Drawing.SystemColors.Window;
      this.textBox1.Id = "e4f60273-8885-4619-abb4-2910538af285";
      this.textBox1.InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithLabel";
      this.textBox1.LabelText = "Some Text";
      this.textBox1.Location = new System.Drawing.Point(16, 20);
      this.textBox1.Name = "textBox1";
      this.textBox1.Size = new System.Drawing.Size(176, 21);
      this.textBox1.TabIndex = 0;
      this.textBox1.Text = "Value";
      this.textBox1.TextEditorWidth = 116;
      // 
      // DialogButtonsPanel
      // 
      this.DialogButtonsPanel.Controls.Add(this.OkButton);
      this.DialogButtonsPanel.Controls.Add(this.CancelBtn);
      this.DialogButtonsPanel.Dock = System.Windows.Forms.DockStyle.Bottom;
      this.DialogButtonsPanel.Id = "746fda3c-a2a6-4158-99cc-d8c840deeddd";
      this.DialogButtonsPanel.Location = new System.Drawing.Point(0, 366);
      this.DialogButtonsPanel.Name = "DialogButtonsPanel";
      this.DialogButtonsPanel.Size = new System.Drawing.Size(581, 50);
      this.DialogButtonsPanel.TabIndex = 3;
      this.DialogButtonsPanel.Text = "panel1";
      // 
      // OkButton
      // 
      this.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK;
      this.OkButton.Id = "57fdda10-bea7-4e67-8d1f-2add31d79179";
      this.OkButton.Location = new System.Drawing.Point(410, 18);
      this.OkButton.Name = "OkButton";
      this.OkButton.Size = new System.Drawing.Size(75, 23);
      this.OkButton.TabIndex = 1;
      this.OkButton.Text = "OK";
      // 
      // CancelBtn
      // 
      this.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel;
      this.CancelBtn.Id = "973ac621-b014-4bc3-90ca-b8150fc9c05d";
      this.CancelBtn.Location = new System.Drawing.Point(497, 18);
      this.CancelBtn.Name = "CancelBtn";
      this.CancelBtn.Size = new System.Drawing.Size(75, 23);
      this.CancelBtn.TabIndex = 0;
      this.CancelBtn.Text = "Cancel";
      // 
      // DisplayPagePanel
      // 
      this.DisplayPagePanel.Controls.Add(this.label1);
      this.DisplayPagePanel.Id = "e03a6f52-c259-4402-b619-b9c17bf26212";
      this.DisplayPagePanel.Location = new System.Drawing.Point(456, 203);
      this.DisplayPagePanel.Name = "DisplayPagePanel";
      this.DisplayPagePanel.Size = new System.Drawing.Size(116, 95);
      this.DisplayPagePanel.TabIndex = 4;
      this.DisplayPagePanel.Visible = false;
      // 
      // label1
      // 
      this.label1.Id = "7571a2d5-15d4-4800-90b1-752bac0fb8c6";
      this.label1.Location = new System.Drawing.Point(9, 11);
      this.label1.Name = "label1";
      this.label1.Size = new System.Drawing.Size(99, 23);
      this.label1.TabIndex = 0;
      this.label1.Text = "Some display options";
      // 
      // ProofingPagePanel
      // 
      this.ProofingPagePanel.Controls.Add(this.label2);
      this.ProofingPagePanel.Id = "aacb8490-8242-4a73-8800-a6e580834686";
      this.ProofingPagePanel.Location = new System.Drawing.Point(300, 271);
      this.ProofingPagePanel.Name = "ProofingPagePanel";
      this.ProofingPagePanel.Size = new System.Drawing.Size(116, 95);
      this.ProofingPagePanel.TabIndex = 5;
      this.ProofingPagePanel.Visible = false;
      // 
      // label2
      // 
      this.label2.Id = "a7ecfec1-4d17-4d95-9631-324750b935fc";
      this.label2.Location = new System.Drawing.Point(9, 11);
      this.label2.Name = "label2";
      this.label2.Size = new System.Drawing.Size(105, 23);
      this.label2.TabIndex = 0;
      this.label2.Text = "Some proofing options";
      // 
      // ResourcesPagePanel
      // 
      this.ResourcesPagePanel.Controls.Add(this.label3);
      this.ResourcesPagePanel.Id = "bb44affc-a1fb-4b20-ae5a-945db19dad06";
      this.ResourcesPagePanel.Location = new System.Drawing.Point(166, 282);
      this.ResourcesPagePanel.Name = "ResourcesPagePanel";
      this.ResourcesPagePanel.Size = new System.Drawing.Size(116, 95);
      this.ResourcesPagePanel.TabIndex = 6;
      this.ResourcesPagePanel.Visible = false;
      // 
      // label3
      // 
      this.label3.Id = "077ca248-2c55-4a02-9722-a7ff18f11e0a";
      this.label3.Location = new System.Drawing.Point(9, 11);
      this.label3.Name = "label3";
      this.label3.Size = new System.Drawing.Size(105, 23);
      this.label3.TabIndex = 0;
      this.label3.Text = "Some resources";
      // 
      // OptionsForm
      // 
      this.AcceptButton = this.OkButton;
      this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
      this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
      this.CancelButton = this.CancelBtn;
      this.ClientSize = new System.Drawing.Size(581, 416);
      this.Controls.Add(this.ResourcesPagePanel);
      this.Controls.Add(this.ProofingPagePanel);
      this.Controls.Add(this.DisplayPagePanel);
      this.Controls.Add(this.OptionsNavigationBar);
      this.Controls.Add(this.DialogButtonsPanel);
      this.Controls.Add(this.PopularPagePanel);
      this.MaximizeBox = false;
      this.MinimizeBox = false;
      this.Name = "OptionsForm";
      this.ShowIcon = false;
      this.ShowInTaskbar = false;
      this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
      this.Text = "Sample Options Form";
      this.OptionsNavigationBar.ResumeLayout(false);
      this.OptionsNavigationBar.PerformLayout();
      this.PopularPagePanel.ResumeLayout(false);
      this.PopularPagePanel.PerformLayout();
      ((System.ComponentModel.ISupportInitialize)(this.numericUpDown1)).EndInit();
      this.DialogButtonsPanel.ResumeLayout(false);
      this.DisplayPagePanel.ResumeLayout(false);
      this.DisplayPagePanel.PerformLayout();
      this.ProofingPagePanel.ResumeLayout(false);
      this.ProofingPagePanel.PerformLayout();
      this.ResourcesPagePanel.ResumeLayout(false);
      this.ResourcesPagePanel.PerformLayout();
      this.ResumeLayout(false);

    }
    #endregion

    private FormFrameSkinner formFrameSkinner1;
    private NavigationBar OptionsNavigationBar;
    private Panel PopularPagePanel;
    private ToggleButton PopularPageToggleButton;
    private ToggleButton DisplayPageToggleButton;
    private ToggleButton ProofingPageToggleButton;
    private Separator separator1;
    private ToggleButton ResourcesPageToggleButton;
    private Panel DialogButtonsPanel;
    private NumericUpDown numericUpDown1;
    private TextBox textBox1;
    private Panel ResourcesPagePanel;
    private Label label3;
    private Panel ProofingPagePanel;
    private Label label2;
    private Panel DisplayPagePanel;
    private Label label1;
    private CheckBox checkBox1;
    private Button OkButton;
    private Button CancelBtn;

    private void PopularPageToggleButton_PressedChanged(object sender, EventArgs e)
    {
      // The handler also runs when a button is released; only the press acts, so the release of
      // the previous button changes nothing.
      if (PopularPageToggleButton.Pressed)
      {
        SetCurrentPage(PopularPagePanel);
      }
    }

    /// <summary>
    /// Earlier panels stay visible. BringToFront puts the new panel at the front of the z-order, so
    /// it covers them and is docked last, filling the space left by the navigation bar and the
    /// button panel.
    /// </summary>
    private void SetCurrentPage(Panel panel)
    {
      panel.Visible = true;
      panel.Dock = DockStyle.Fill;
      panel.BringToFront();
    }

    private void DisplayPageToggleButton_PressedChanged(object sender, EventArgs e)
    {
      if (DisplayPageToggleButton.Pressed)
      {
        SetCurrentPage(DisplayPagePanel);
      }
    }

    private void ProofingPageToggleButton_PressedChanged(object sender, EventArgs e)
    {
      if (ProofingPageToggleButton.Pressed)
      {
        SetCurrentPage(ProofingPagePanel);
      }
    }

    private void ResourcesPageToggleButton_PressedChanged(object sender, EventArgs e)
    {
      if (ResourcesPageToggleButton.Pressed)
      {
        SetCurrentPage(ResourcesPagePanel);
      }
    }
  }
}
