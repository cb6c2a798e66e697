using System.Drawing;

namespace Elegant.Ui.Samples.StyleComposerSample
{
    /// <summary>
    /// A named text style: font family and size, bold, italic, underline, text and background colour.
    /// </summary>
    internal class Style
    {
        public Style(string name)
        {
            Name = name;
        }

        public string Name { get; private set; }
        public string FontFamily { get; set; }
        public float FontSize { get; set; }
        public Color TextColor { get; set; }
        public Color BackgroundColor { get; set; }
        public bool Bold { get; set; }
        public bool Italic { get; set; }
        public bool Underline { get; set; }

        /// <summary>Fills <paramref name="style"/> with these settings; its name stays.</summary>
        public void CopyTo(Style style)
        {
            style.FontFamily = FontFamily;
            style.FontSize = FontSize;
            style.TextColor = TextColor;
            style.BackgroundColor = BackgroundColor;
            style.Bold = Bold;
            style.Italic = Italic;
            style.Underline = Underline;
        }

        /// <summary>The name, as lists show it.</summary>
        public override string ToString()
        {
            return Name;
        }
    }
}
