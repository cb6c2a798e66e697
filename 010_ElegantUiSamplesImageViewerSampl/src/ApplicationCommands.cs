/*
 * Declares the image viewer's shared named commands as static fields, so every part of the program
 * refers to the same Command instance through its field.
 */
namespace Elegant.Ui.Samples.ImageViewerSample
{
	public class ApplicationCommands
	{
		/// <summary>
		/// Each Command is constructed with its own field name as its name string.
		/// </summary>
		public static Command CurrentImage = new Command("CurrentImage");
		public static Command LocalImagesLocation = new Command("LocalImagesLocation");
		public static Command GoogleImagesSearchString = new Command("GoogleImagesSearchString");		
		public static Command GoogleImageCount = new Command("GoogleImageCount");
		public static Command FetchGoogleImages = new Command("FetchGoogleImages");
		public static Command MakeImageCopy = new Command("MakeImageCopy");
		public static Command NextImage = new Command("NextImage");
		public static Command PreviousImage = new Command("PreviousImage");
		public static Command GrayscaleImageEffect = new Command("GrayscaleImageEffect");
		public static Command SepiaImageEffect = new Command("SepiaImageEffect");
		public static Command NegativeImageEffect = new Command("NegativeImageEffect");
		public static Command SlideShow = new Command("SlideShow");
	}
}
