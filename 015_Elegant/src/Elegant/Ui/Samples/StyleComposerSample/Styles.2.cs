/*
 * Appends ten named text styles to a list the caller supplies. Each style gets a font family, a
 * size, a text colour and a white background, plus any bold, italic or underline flags. The styles
 * are added in a fixed order. That order matters because Program copies entry 0, which is Normal
 * only when the list starts out empty.
 */
using System.Collections.Generic;
using System.Drawing;

namespace Elegant.Ui.Samples.StyleComposerSample
{
	class Styles
	{
		Styles()
		{
		}

		/// <summary>
		/// Only adds entries and never clears the list, so calling it twice leaves every style in
		/// the list twice.
		/// </summary>
		static public void InitializeStyles(IList<Style> styles)
		{
			// One variable is reused for every style. Each assignment makes a new Style object, so
			// entries already added are not changed.
			Style style;

			style = new Style("Normal");
			style.FontFamily = "Times New Roman";
			style.FontSize = 12;
			style.TextColor = Color.Black;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Heading 1");
			style.FontFamily = "Arial Black";
			style.FontSize = 18;
			style.TextColor = Color.DarkBlue;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Heading 2");
			style.FontFamily = "Arial";
			style.FontSize = 16;
			style.Underline = true;
			style.TextColor = Color.DarkBlue;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Heading 3");
			style.FontFamily = "Arial";
			style.FontSize = 14;
			style.Bold = true;
			style.TextColor = Color.DarkBlue;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Heading 4");
			style.FontFamily = "Times New Roman";
			style.FontSize = 12;
			style.Bold = true;
			style.TextColor = Color.Black;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Heading 5");
			style.FontFamily = "Verdana";
			style.FontSize = 14;
			style.Bold = true;
			style.TextColor = Color.Black;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Hyperlink");
			style.FontFamily = "Verdana";
			style.FontSize = 12;
			style.Underline = true;
			style.TextColor = Color.Blue;
			style.BackgroundColor = Color.White;
			styles.Add(style);
	
			style = new Style("Title");
			style.FontFamily = "Arial";
			style.FontSize = 22;
			style.Bold = true;
			style.Underline = true;
			style.TextColor = Color.Black;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Subtitle");
			style.FontFamily = "Verdana";
			style.FontSize = 20;
			style.Italic = true;
			style.Underline = true;
			style.TextColor = Color.Black;
			style.BackgroundColor = Color.White;
			styles.Add(style);

			style = new Style("Code");
			// Courier New is monospaced, which keeps code text lined up in columns.
			style.FontFamily = "Courier New";
			style.FontSize = 12;
			style.TextColor = Color.Black;
			style.BackgroundColor = Color.White;
			styles.Add(style);
		}
	}
}
