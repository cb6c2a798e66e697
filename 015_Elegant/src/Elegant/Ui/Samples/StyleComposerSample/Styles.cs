/*
 * Fills a list given by the caller with ten preset text styles, each built from a name plus font
 * family, point size, text and background colors, and in some cases bold, italic or underline
 * flags. The single method only appends, so the list keeps whatever it held before and the new
 * styles follow in the order written here.
 */
using System.Drawing;
using System.Collections.Generic;

namespace Elegant.Ui.Samples.StyleComposerSample
{
    internal static class Styles
    {
        /// <summary>
        /// Nothing here clears the list or checks for names already present, so calling it twice on
        /// the same list adds each style again; a null list fails at the first Add.
        /// </summary>
        public static void InitializeStyles(IList<Style> styles)
        {
            // Every style sets a white background; flags left out of an initializer keep the value
            // the Style constructor gives them.
            styles.Add(new Style("Normal")
            {
                FontFamily = "Times New Roman",
                FontSize = 12,
                TextColor = Color.Black,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Heading 1")
            {
                FontFamily = "Arial Black",
                FontSize = 18,
                TextColor = Color.DarkBlue,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Heading 2")
            {
                FontFamily = "Arial",
                FontSize = 16,
                Underline = true,
                TextColor = Color.DarkBlue,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Heading 3")
            {
                FontFamily = "Arial",
                FontSize = 14,
                Bold = true,
                TextColor = Color.DarkBlue,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Heading 4")
            {
                FontFamily = "Times New Roman",
                FontSize = 12,
                Bold = true,
                TextColor = Color.Black,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Heading 5")
            {
                FontFamily = "Verdana",
                FontSize = 14,
                Bold = true,
                TextColor = Color.Black,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Hyperlink")
            {
                FontFamily = "Verdana",
                FontSize = 12,
                Underline = true,
                TextColor = Color.Blue,
                BackgroundColor = Color.White
            });
            // Title and Subtitle are the only entries that set two emphasis flags at once.
            styles.Add(new Style("Title")
            {
                FontFamily = "Arial",
                FontSize = 22,
                Bold = true,
                Underline = true,
                TextColor = Color.Black,
                BackgroundColor = Color.White
            });
            styles.Add(new Style("Subtitle")
            {
                FontFamily = "Verdana",
                FontSize = 20,
                Italic = true,
                Underline = true,
                TextColor = Color.Black,
                BackgroundColor = Color.White
            });
            // Code sets no emphasis flag, like Normal, and differs from it only in font family.
            styles.Add(new Style("Code")
            {
                FontFamily = "Courier New",
                FontSize = 12,
                TextColor = Color.Black,
                BackgroundColor = Color.White
            });
        }
    }
}
