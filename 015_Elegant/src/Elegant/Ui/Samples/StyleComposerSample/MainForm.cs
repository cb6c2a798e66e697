/*
 * Builds the main window in code: a ribbon whose Home tab holds a preset-style combo box, font
 * controls and two colour drop-downs, docked above a label that shows sample text. Each input
 * control names a command that ApplicationLogic creates. When the user picks a value, that
 * command's data changes, ApplicationLogic applies it to Program.CurrentStyle and raises
 * CurrentStyleChanged, and the form then restyles the label from CurrentStyle.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.StyleComposerSample
{
    /// <summary>
    /// The main window: a ribbon whose controls pick a preset style and change each setting of
    /// Program.CurrentStyle, and sample text shown in that style.
    /// </summary>
    internal class MainForm : Form
    {
        private readonly IContainer components = new Container();
        private readonly Ribbon Ribbon = new Ribbon();
        private readonly ComboBox StyleComboBox = new ComboBox();
        private readonly ComboBox FontFamilyComboBox = new ComboBox();
        private readonly ComboBox FontSizeComboBox = new ComboBox();
        private readonly System.Windows.Forms.Label SampleTextLabel = new System.Windows.Forms.Label();

        public MainForm()
        {
            Text = "Elegant Style Composer Sample";
            ClientSize = new Size(760, 420);
            // The items are the Style objects themselves, not their names: the Style command casts
            // its data to Style, and the list shows each item by its Name through ToString.
            StyleComboBox.Items.AddRange(Program.Styles.ToArray());
            foreach (string familyName in FontFamily.Families.Select(family => family.Name).Distinct().OrderBy(name => name))
                FontFamilyComboBox.Items.Add(familyName);
            // Sizes go in as float, the same type ShowCurrentStyle writes to the FontSize command,
            // so a style of size 12 finds the item 12 by equality.
            foreach (float size in Program.FontSizes)
                FontSizeComboBox.Items.Add(size);

            var homeTabPage = new RibbonTabPage { Text = "Home" };
            homeTabPage.Controls.Add(CreateGroup("Style", Bind(StyleComboBox, "Style", "Style")));
            homeTabPage.Controls.Add(CreateGroup("Font", Bind(FontFamilyComboBox, "FontFamily", "Font"), Bind(FontSizeComboBox, "FontSize", "Size"),
                CreateToggleButton("Bold"), CreateToggleButton("Italic"), CreateToggleButton("Underline")));
            // Each drop-down's prefix, joined with a colour name, gives a command such as
            // TextColorRed, which ApplicationLogic registered for that colour.
            homeTabPage.Controls.Add(CreateGroup("Colors", CreateColorDropDown("Text Color", "TextColor"), CreateColorDropDown("Background Color", "BackgroundColor")));
            Ribbon.Name = "Ribbon";
            Ribbon.Dock = DockStyle.Top;
            Ribbon.TabPages.Add(homeTabPage);

            SampleTextLabel.Name = "SampleTextLabel";
            SampleTextLabel.Dock = DockStyle.Fill;
            SampleTextLabel.TextAlign = ContentAlignment.MiddleCenter;
            SampleTextLabel.Text = "The quick brown fox jumps over the lazy dog.";
            // The label is added before the ribbon because WinForms docks controls from the back
            // of the z-order first. The ribbon, added last, takes the top, and the Fill label gets
            // only the space that remains instead of the whole client area.
            Controls.Add(SampleTextLabel);
            Controls.Add(Ribbon);

            ApplicationLogic.CurrentStyleChanged += ApplicationLogic_CurrentStyleChanged;
            ShowSampleText();
        }

        private void ApplicationLogic_CurrentStyleChanged(object sender, EventArgs e)
        {
            ShowSampleText();
        }

        /// <summary>Shows the sample text in the settings of Program.CurrentStyle.</summary>
        private void ShowSampleText()
        {
            Style style = Program.CurrentStyle;
            // FontStyle.Regular is zero, so a flag that is not set adds nothing; with Bold and
            // Underline set the result is FontStyle.Bold | FontStyle.Underline.
            FontStyle fontStyle = (style.Bold ? FontStyle.Bold : FontStyle.Regular) | (style.Italic ? FontStyle.Italic : FontStyle.Regular) | (style.Underline ? FontStyle.Underline : FontStyle.Regular);
            SampleTextLabel.Font = new Font(style.FontFamily, style.FontSize, fontStyle);
            SampleTextLabel.ForeColor = style.TextColor;
            SampleTextLabel.BackColor = style.BackgroundColor;
        }

        private static RibbonGroup CreateGroup(string text, params System.Windows.Forms.Control[] controls)
        {
            var group = new RibbonGroup { Text = text };
            group.Controls.AddRange(controls);
            return group;
        }

        private static ComboBox Bind(ComboBox comboBox, string commandName, string labelText)
        {
            comboBox.Name = commandName + "ComboBox";
            comboBox.LabelText = labelText;
            comboBox.Editable = false;
            comboBox.Width = 200;
            comboBox.CommandName = commandName;
            return comboBox;
        }

        private static ToggleButton CreateToggleButton(string commandName)
        {
            return new ToggleButton { Name = commandName + "ToggleButton", Text = commandName, CommandName = commandName };
        }

        /// <summary>A drop-down with a menu of colour buttons in a radio group, one per colour command.</summary>
        private DropDown CreateColorDropDown(string text, string commandPrefix)
        {
            var menu = new PopupMenu();
            // The menu is not a child control of the form, so it is added to components for
            // Dispose to release it.
            components.Add(menu);
            foreach (Color color in ApplicationLogic.Colors)
            {
                var image = new Bitmap(16, 16);
                using (Graphics g = Graphics.FromImage(image))
                {
                    g.Clear(color);
                    g.DrawRectangle(Pens.Gray, 0, 0, 15, 15);
                }
                // The radio group name is the prefix, so text colours and background colours form
                // two separate groups, and pressing a colour releases only the others of its own
                // kind.
                var button = new ToggleButton { Name = commandPrefix + color.Name + "ToggleButton", Text = color.Name, RadioGroupName = commandPrefix };
                button.SmallImages.SetImage(ToggleButtonState.Normal, image);
                button.CommandName = commandPrefix + color.Name;
                menu.Items.Add(button);
            }
            return new DropDown { Name = commandPrefix + "DropDown", Text = text, Popup = menu };
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                // The event is static, so without this the disposed form would stay referenced and
                // its label would still be restyled on every change.
                ApplicationLogic.CurrentStyleChanged -= ApplicationLogic_CurrentStyleChanged;
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
