using System.ComponentModel;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    using System.Drawing;
    
    partial class DataEntryUserControl
    {
        private System.ComponentModel.IContainer components = null;
        private Panel BackgroundPanel;
        private TextBox textBox2;
        private TextBox textBox1;
        private TextBox textBox3;
        private NumericUpDown numericUpDown1;
        
        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }

            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            BackgroundPanel = new Panel();
            textBox3 = new TextBox();
            numericUpDown1 = new NumericUpDown();
            textBox2 = new TextBox();
            textBox1 = new TextBox();
            BackgroundPanel.SuspendLayout();
            (numericUpDown1 as ISupportInitialize).BeginInit();
            SuspendLayout();
            // 
            // BackgroundPanel
            // 
            BackgroundPanel.Controls.Add(textBox3);
            BackgroundPanel.Controls.Add(numericUpDown1);
            BackgroundPanel.Controls.Add(textBox2);
            BackgroundPanel.Controls.Add(textBox1);
            BackgroundPanel.Dock = DockStyle.Fill;
            BackgroundPanel.Id = "f55f6903-694e-4fff-8dad-10518aaa6704";
            BackgroundPanel.Location = new Point(0, 0);
            BackgroundPanel.Name = "BackgroundPanel";
            BackgroundPanel.Size = new Size(326, 110);
            BackgroundPanel.TabIndex = 0;
            // 
            // textBox3
            // 
            textBox3.Anchor = AnchorStyles.Left | AnchorStyles.Right;
            (textBox3 as Control).Id = "50f3b472-d4a0-4fa9-a7ce-5d99e4c0dc92";
            (textBox3 as Control).InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithLabel";
            (textBox3 as ControlWithLabel).LabelText = "Leisure Activities";
            textBox3.Location = new Point(7, 82);
            textBox3.Name = "textBox3";
            textBox3.Size = new Size(311, 20);
            textBox3.TabIndex = 3;
            textBox3.Text = "Relaxation";
            (textBox3 as InputControlWithLabel).TextEditorWidth = 223;
            // 
            // numericUpDown1
            // 
            numericUpDown1.Anchor = AnchorStyles.Left;
            numericUpDown1.EditorImage = default(System.Drawing.Image);
            numericUpDown1.EditorImageSize = new System.Drawing.Size(0, 0);
            (numericUpDown1 as Control).Id = "a8d9ae41-bf77-4443-afd0-793f358dcdaf";
            (numericUpDown1 as Control).InformativenessFixedLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithLabel";
            (numericUpDown1 as ControlWithLabel).LabelAreaWidthTemplate = "Name";
            (numericUpDown1 as ControlWithLabel).LabelText = "Age";
            numericUpDown1.Location = new Point(6, 57);
            numericUpDown1.Name = "numericUpDown1";
            numericUpDown1.Size = new Size(69, 20);
            numericUpDown1.TabIndex = 2;
            (numericUpDown1 as InputControlWithLabel).TextEditorWidth = 15;
            numericUpDown1.Value = new decimal(new int[] { 33, 0, 0, 0 });
            // 
            // textBox2
            // 
            textBox2.Anchor = AnchorStyles.Left | AnchorStyles.Right;
            (textBox2 as Control).Id = "3ca670ed-f432-46d3-93d6-0e00eb65132c";
            (textBox2 as Control).InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithLabel";
            (textBox2 as ControlWithLabel).LabelText = "Occupation";
            textBox2.Location = new Point(6, 32);
            textBox2.Name = "textBox2";
            textBox2.Size = new Size(312, 20);
            textBox2.TabIndex = 1;
            textBox2.Text = "Software Developer";
            (textBox2 as InputControlWithLabel).TextEditorWidth = 248;
            // 
            // textBox1
            // 
            textBox1.Anchor = AnchorStyles.Left | AnchorStyles.Right;
            (textBox1 as Control).Id = "a20e4fd0-868c-4515-8682-f4f415130d11";
            (textBox1 as Control).InformativenessFixedLevel = "Elegant.Ui.TextBoxInformativenessLevel:TextBoxWithLabel";
            (textBox1 as ControlWithLabel).LabelText = "Name";
            textBox1.Location = new Point(6, 7);
            textBox1.Name = "textBox1";
            textBox1.Size = new Size(312, 20);
            textBox1.TabIndex = 0;
            textBox1.Text = "Jameson, James";
            (textBox1 as InputControlWithLabel).TextEditorWidth = 275;
            // 
            // DataEntryUserControl
            // 
            AutoScaleDimensions = new SizeF(6F, 13F);
            AutoScaleMode = AutoScaleMode.Font;
            Controls.Add(BackgroundPanel);
            Name = "DataEntryUserControl";
            Size = new Size(326, 110);
            BackgroundPanel.ResumeLayout(false);
            BackgroundPanel.PerformLayout();
            (numericUpDown1 as ISupportInitialize).EndInit();
            ResumeLayout(false);
        }

        #endregion
    }
}
