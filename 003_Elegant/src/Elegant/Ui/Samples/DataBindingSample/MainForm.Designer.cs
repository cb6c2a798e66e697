namespace Elegant.Ui.Samples.DataBindingSample {
	partial class MainForm {
		/// <summary>
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		/// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
		protected override void Dispose(bool disposing) {
			if (disposing && (components != null)) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Windows Form Designer generated code

		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent() {
			this.formFrameSkinner1 = new FormFrameSkinner();
			this.MainPanel = new Panel();
			this.panel1 = new System.Windows.Forms.Panel();
			this.FlowLayoutPanel = new System.Windows.Forms.FlowLayoutPanel();
			this.NameTextBox = new TextBox();
			this.OccupationTextBox = new TextBox();
			this.HomepageTextBox = new TextBox();
			this.AgeNumericUpDown = new NumericUpDown();
			this.MarriedCheckBox = new CheckBox();
			this.EmployeesDataSet = new EmployeesDataSet();
			this.ItemMarksPanel = new System.Windows.Forms.FlowLayoutPanel();
			this.PreviousButton = new VistaPreviousButton();
			this.SlideShowButton = new VistaSlideShowButton();
			this.NextButton = new VistaNextButton();
			this.MainPanel.SuspendLayout();
			this.FlowLayoutPanel.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.AgeNumericUpDown)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.EmployeesDataSet)).BeginInit();
			this.SuspendLayout();
			// 
			// formFrameSkinner1
			// 
			this.formFrameSkinner1.Form = this;
			// 
			// MainPanel
			// 
			this.MainPanel.CommandName = null;
			this.MainPanel.Controls.Add(this.ItemMarksPanel);
			this.MainPanel.Controls.Add(this.panel1);
			this.MainPanel.Controls.Add(this.PreviousButton);
			this.MainPanel.Controls.Add(this.SlideShowButton);
			this.MainPanel.Controls.Add(this.NextButton);
			this.MainPanel.Controls.Add(this.FlowLayoutPanel);
			this.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill;
			this.MainPanel.Id = "f4e4fa1a-d7d7-44ff-9ac9-7a23f42ddfcf";
			this.MainPanel.Location = new System.Drawing.Point(0, 0);
			this.MainPanel.Margin = new System.Windows.Forms.Padding(0);
			this.MainPanel.Name = "MainPanel";
			this.MainPanel.Size = new System.Drawing.Size(348, 307);
			this.MainPanel.TabIndex = 1;
			// 
			// panel1
			// 
			this.panel1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(176)))), ((int)(((byte)(203)))), ((int)(((byte)(239)))));
			this.panel1.Dock = System.Windows.Forms.DockStyle.Top;
			this.panel1.Location = new System.Drawing.Point(0, 183);
			this.panel1.Name = "panel1";
			this.panel1.Size = new System.Drawing.Size(348, 5);
			this.panel1.TabIndex = 4;
			// 
			// FlowLayoutPanel
			// 
			this.FlowLayoutPanel.BackColor = System.Drawing.Color.Transparent;
			this.FlowLayoutPanel.Controls.Add(this.NameTextBox);
			this.FlowLayoutPanel.Controls.Add(this.OccupationTextBox);
			this.FlowLayoutPanel.Controls.Add(this.HomepageTextBox);
			this.FlowLayoutPanel.Controls.Add(this.AgeNumericUpDown);
			this.FlowLayoutPanel.Controls.Add(this.MarriedCheckBox);
			this.FlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Top;
			this.FlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown;
			this.FlowLayoutPanel.Location = new System.Drawing.Point(0, 0);
			this.FlowLayoutPanel.Name = "FlowLayoutPanel";
			this.FlowLayoutPanel.Padding = new System.Windows.Forms.Padding(10);
			this.FlowLayoutPanel.Size = new System.Drawing.Size(348, 183);
			this.FlowLayoutPanel.TabIndex = 0;
			// 
			// NameTextBox
			// 
			this.NameTextBox.BackColor = System.Drawing.SystemColors.Window;
			this.NameTextBox.CommandName = null;
			this.NameTextBox.Id = "7c131cb2-c3ab-409f-905b-ecea4bd17128";
			this.NameTextBox.InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithImageAndLabel";
			this.NameTextBox.LabelAreaWidthTemplate = "Home Page";
			this.NameTextBox.LabelText = "Name";
			this.NameTextBox.Location = new System.Drawing.Point(11, 10);
			this.NameTextBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.NameTextBox.Name = "NameTextBox";
			this.NameTextBox.Size = new System.Drawing.Size(323, 21);
			this.NameTextBox.TabIndex = 0;
			this.NameTextBox.TextEditorWidth = 286;
			// 
			// OccupationTextBox
			// 
			this.OccupationTextBox.BackColor = System.Drawing.SystemColors.Window;
			this.OccupationTextBox.CommandName = null;
			this.OccupationTextBox.Id = "d1b7b523-718c-4959-a0ca-e08b6358792d";
			this.OccupationTextBox.InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithImageAndLabel";
			this.OccupationTextBox.LabelAreaWidthTemplate = "Home Page";
			this.OccupationTextBox.LabelText = "Occupation";
			this.OccupationTextBox.Location = new System.Drawing.Point(11, 31);
			this.OccupationTextBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.OccupationTextBox.Name = "OccupationTextBox";
			this.OccupationTextBox.Size = new System.Drawing.Size(323, 21);
			this.OccupationTextBox.TabIndex = 1;
			this.OccupationTextBox.TextEditorWidth = 286;
			// 
			// HomepageTextBox
			// 
			this.HomepageTextBox.BackColor = System.Drawing.SystemColors.Window;
			this.HomepageTextBox.CommandName = null;
			this.HomepageTextBox.Id = "19df4351-5f32-46dc-b7db-4b6406d3e3cd";
			this.HomepageTextBox.InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithImageAndLabel";
			this.HomepageTextBox.LabelAreaWidthTemplate = "Home Page";
			this.HomepageTextBox.LabelText = "Home Page";
			this.HomepageTextBox.Location = new System.Drawing.Point(11, 52);
			this.HomepageTextBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.HomepageTextBox.Name = "HomepageTextBox";
			this.HomepageTextBox.Size = new System.Drawing.Size(323, 21);
			this.HomepageTextBox.TabIndex = 2;
			this.HomepageTextBox.TextEditorWidth = 286;
			// 
			// AgeNumericUpDown
			// 
			this.AgeNumericUpDown.BackColor = System.Drawing.SystemColors.Window;
			this.AgeNumericUpDown.CommandName = null;
			this.AgeNumericUpDown.Id = "1d9fa9d7-11c8-450a-80bf-64e78962cb8b";
			this.AgeNumericUpDown.InformativenessFixedLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithImageAndLabel";
			this.AgeNumericUpDown.LabelAreaWidthTemplate = "Home Page";
			this.AgeNumericUpDown.LabelText = "Age";
			this.AgeNumericUpDown.Location = new System.Drawing.Point(11, 73);
			this.AgeNumericUpDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AgeNumericUpDown.Name = "AgeNumericUpDown";
			this.AgeNumericUpDown.Size = new System.Drawing.Size(116, 21);
			this.AgeNumericUpDown.TabIndex = 3;
			this.AgeNumericUpDown.TextEditorWidth = 34;
			// 
			// MarriedCheckBox
			// 
			this.MarriedCheckBox.CommandName = null;
			this.MarriedCheckBox.DescriptionText = null;
			this.MarriedCheckBox.Id = "57809fba-5b03-4f1c-b681-c723fcaed7d8";
			this.MarriedCheckBox.Location = new System.Drawing.Point(10, 94);
			this.MarriedCheckBox.Margin = new System.Windows.Forms.Padding(0);
			this.MarriedCheckBox.Name = "MarriedCheckBox";
			this.MarriedCheckBox.Size = new System.Drawing.Size(61, 23);
			this.MarriedCheckBox.TabIndex = 4;
			this.MarriedCheckBox.Text = "Married";
			// 
			// EmployeesDataSet
			// 
			this.EmployeesDataSet.DataSetName = "EmployeesDataSet";
			this.EmployeesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// ItemMarksPanel
			// 
			this.ItemMarksPanel.BackColor = System.Drawing.Color.Transparent;
			this.ItemMarksPanel.Location = new System.Drawing.Point(35, 194);
			this.ItemMarksPanel.Name = "ItemMarksPanel";
			this.ItemMarksPanel.Padding = new System.Windows.Forms.Padding(10);
			this.ItemMarksPanel.Size = new System.Drawing.Size(285, 30);
			this.ItemMarksPanel.TabIndex = 5;
			// 
			// PreviousButton
			// 
			this.PreviousButton.CommandName = null;
			this.PreviousButton.DescriptionText = null;
			this.PreviousButton.Id = "6828bb3f-19fa-4033-87ba-902aca8e64ff";
			this.PreviousButton.Location = new System.Drawing.Point(102, 251);
			this.PreviousButton.Margin = new System.Windows.Forms.Padding(0);
			this.PreviousButton.Name = "PreviousButton";
			this.PreviousButton.Size = new System.Drawing.Size(51, 25);
			this.PreviousButton.TabIndex = 3;
			this.PreviousButton.Click += new System.EventHandler(this.PreviousButton_Click);
			// 
			// SlideShowButton
			// 
			this.SlideShowButton.CommandName = null;
			this.SlideShowButton.DescriptionText = null;
			this.SlideShowButton.Id = "7fb3afc5-2921-440c-9b22-3800e2cd7655";
			this.SlideShowButton.Location = new System.Drawing.Point(153, 240);
			this.SlideShowButton.Margin = new System.Windows.Forms.Padding(0);
			this.SlideShowButton.Name = "SlideShowButton";
			this.SlideShowButton.Padding = new System.Windows.Forms.Padding(3);
			this.SlideShowButton.RadioGroupName = null;
			this.SlideShowButton.Size = new System.Drawing.Size(42, 48);
			this.SlideShowButton.TabIndex = 2;
			this.SlideShowButton.PressedChanged += new System.EventHandler(this.SlideShowToggleButton_PressedChanged);
			// 
			// NextButton
			// 
			this.NextButton.CommandName = null;
			this.NextButton.DescriptionText = null;
			this.NextButton.Id = "2dfe5f70-aca4-4a69-8932-77cb449d323e";
			this.NextButton.Location = new System.Drawing.Point(195, 251);
			this.NextButton.Margin = new System.Windows.Forms.Padding(0);
			this.NextButton.Name = "NextButton";
			this.NextButton.Size = new System.Drawing.Size(51, 25);
			this.NextButton.TabIndex = 1;
			this.NextButton.Click += new System.EventHandler(this.NextButton_Click);
			// 
			// MainForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.ClientSize = new System.Drawing.Size(348, 307);
			this.Controls.Add(this.MainPanel);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.Name = "MainForm";
			this.Text = "Elegant Controls Data Binding Sample";
			this.MainPanel.ResumeLayout(false);
			this.FlowLayoutPanel.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.AgeNumericUpDown)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.EmployeesDataSet)).EndInit();
			this.ResumeLayout(false);

		}

		#endregion

		private FormFrameSkinner formFrameSkinner1;
		private Panel MainPanel;
		private System.Windows.Forms.FlowLayoutPanel FlowLayoutPanel;
		private TextBox NameTextBox;
		private TextBox OccupationTextBox;
		private TextBox HomepageTextBox;
		private NumericUpDown AgeNumericUpDown;
		private CheckBox MarriedCheckBox;
		private VistaPreviousButton PreviousButton;
		private VistaSlideShowButton SlideShowButton;
		private VistaNextButton NextButton;
		private EmployeesDataSet EmployeesDataSet;
		private System.Windows.Forms.Panel panel1;
		private System.Windows.Forms.FlowLayoutPanel ItemMarksPanel;
	}
}
