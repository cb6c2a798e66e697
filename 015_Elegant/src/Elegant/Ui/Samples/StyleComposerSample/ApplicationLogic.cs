using System;
using System.Drawing;

namespace Elegant.Ui.Samples.StyleComposerSample
{
    /// <summary>
    /// The commands that the main window's controls bind to by name, and their handlers, which
    /// change Program.CurrentStyle.
    /// </summary>
    internal static class ApplicationLogic
    {
        /// <summary>The colours offered for the text and the background; every preset's colours are among them.</summary>
        public static readonly Color[] Colors =
        {
            Color.Black, Color.White, Color.DarkBlue, Color.Blue, Color.Red,
            Color.Green, Color.DarkOrange, Color.Gray, Color.Yellow, Color.LightBlue
        };

        /// <summary>Raised after a command changed Program.CurrentStyle.</summary>
        public static event EventHandler CurrentStyleChanged;

        public static void Initialize()
        {
            AddCommand("Style", data =>
            {
                ((Style)data).CopyTo(Program.CurrentStyle);
                ShowCurrentStyle();
            });
            AddCommand("FontFamily", data => Program.CurrentStyle.FontFamily = (string)data);
            AddCommand("FontSize", data => Program.CurrentStyle.FontSize = Convert.ToSingle(data));
            AddCommand("Bold", data => Program.CurrentStyle.Bold = (bool)data);
            AddCommand("Italic", data => Program.CurrentStyle.Italic = (bool)data);
            AddCommand("Underline", data => Program.CurrentStyle.Underline = (bool)data);
            // One command per colour: its toggle button in a radio group writes true when picked.
            foreach (Color color in Colors)
            {
                AddCommand("TextColor" + color.Name, data =>
                {
                    if ((bool)data)
                        Program.CurrentStyle.TextColor = color;
                });
                AddCommand("BackgroundColor" + color.Name, data =>
                {
                    if ((bool)data)
                        Program.CurrentStyle.BackgroundColor = color;
                });
            }
            // CurrentStyle starts as a copy of the first preset: the controls show it and its settings.
            SetData("Style", Program.Styles[0]);
            ShowCurrentStyle();
        }

        private static void AddCommand(string name, Action<object> apply)
        {
            new Command(name).DataChanged += (sender, e) =>
            {
                apply(e.Command.Data);
                if (CurrentStyleChanged != null)
                    CurrentStyleChanged(null, EventArgs.Empty);
            };
        }

        private static void SetData(string commandName, object data)
        {
            CommandManager.FindCommandByName(commandName).Data = data;
        }

        /// <summary>Gives the commands the settings of CurrentStyle, so the bound controls show them.</summary>
        private static void ShowCurrentStyle()
        {
            Style style = Program.CurrentStyle;
            SetData("FontFamily", style.FontFamily);
            SetData("FontSize", style.FontSize);
            SetData("Bold", style.Bold);
            SetData("Italic", style.Italic);
            SetData("Underline", style.Underline);
            SetData("TextColor" + style.TextColor.Name, true);
            SetData("BackgroundColor" + style.BackgroundColor.Name, true);
        }
    }
}
