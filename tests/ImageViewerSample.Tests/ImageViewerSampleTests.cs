/*
 * Drives the image viewer sample through its ribbon, galleries and bottom pane, using images
 * written to fresh temporary folders so that each test owns its files. Run resets shared static
 * state first: it detaches handlers of earlier tests' windows from the commands, clears the
 * current image and sets the scale factor back to 1. ShowLocalImage is the usual entry point. It
 * points the local location command at a new folder, clicks a gallery item and waits until the
 * image tab appears. Dialogs and message boxes are answered by WinForms timers that tick inside
 * the modal loop. HeldServer holds back one HTTP response so that a late download can be staged.
 */
using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Reflection;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.ImageViewerSample.Tests
{
	public class ImageViewerSampleTests
	{
		/// <summary>
		/// This is the fill colour of the red image. Tests compare it at the default pixel (30,20),
		/// away from the white corner pixel.
		/// </summary>
		private static readonly Color Red = Color.FromArgb(200, 60, 40);

		/// <summary>Starts the program and runs the test on its main window with no image shown.</summary>
		private static void Run(Action<MainForm> test)
		{
			ProgramRunner.Run<MainForm>(typeof(MainForm).Assembly, form =>
			{
				DetachClosedWindows();
				// ApplicationCommands and Program are static and outlive each test's window, so
				// the current image and the scale factor are reset before every test.
				ApplicationCommands.CurrentImage.Data = null;
				Program.ImageScaleFactor = 1.0;
				test(form);
			});
		}

		/// <summary>
		/// The windows of the tests before stay attached to the shared commands (the program has one
		/// main window in its life); their handlers are taken off so that they open no dialogs.
		/// </summary>
		private static void DetachClosedWindows()
		{
			// GetValue(null) reads each public field as a static one, and the cast expects every
			// field to hold a Command.
			foreach (FieldInfo commandField in typeof(ApplicationCommands).GetFields())
			{
				Command command = (Command)commandField.GetValue(null);
				foreach (string name in new[] { "Executed", "DataChanged" })
				{
					// The events are read through private instance fields named after them, which
					// is where field-like events keep their delegate.
					FieldInfo eventField = typeof(Command).GetField(name, BindingFlags.Instance | BindingFlags.NonPublic);
					Delegate handlers = (Delegate)eventField.GetValue(command);
					foreach (Delegate handler in handlers == null ? new Delegate[0] : handlers.GetInvocationList())
					{
						System.Windows.Forms.Control owner = handler.Target as System.Windows.Forms.Control;
						// A handler is dropped when its target control is disposed, has no form,
						// or sits on a disposed form. Handlers whose target is not a control are
						// kept.
						if (owner != null && (owner.IsDisposed || owner.FindForm() == null || owner.FindForm().IsDisposed))
							handlers = Delegate.Remove(handlers, handler);
					}
					// When the last handler is removed, Delegate.Remove returns null, and writing
					// that back clears the event.
					eventField.SetValue(command, handlers);
				}
			}
		}

		/// <summary>
		/// A new folder with "red sunset.png" (24-bit, 60x40, red), "blue sea.gif" (indexed, 60x40) and "sunset beach.png",
		/// each with a white top-left pixel.
		/// </summary>
		private static string MakeFolder()
		{
			// A GUID name gives every call its own folder, so a gallery reading it sees exactly
			// the three files written here.
			string folder = Path.Combine(Path.GetTempPath(), "ivs-" + Guid.NewGuid().ToString("N"));
			Directory.CreateDirectory(folder);
			SaveImage(Path.Combine(folder, "red sunset.png"), 60, 40, Red, ImageFormat.Png);
			SaveImage(Path.Combine(folder, "blue sea.gif"), 60, 40, Color.FromArgb(40, 60, 200), ImageFormat.Gif);
			SaveImage(Path.Combine(folder, "sunset beach.png"), 50, 50, Color.Orange, ImageFormat.Png);
			return folder;
		}

		private static void SaveImage(string path, int width, int height, Color color, ImageFormat format)
		{
			// The bitmap is drawn in 24-bit RGB. Saving it as GIF stores an indexed image, which
			// is why Kinds covers one file of each kind.
			using (Bitmap bitmap = new Bitmap(width, height, PixelFormat.Format24bppRgb))
			{
				using (Graphics g = Graphics.FromImage(bitmap))
					g.Clear(color);
				// The white top-left pixel lets the rotation test follow where that corner ends
				// up.
				bitmap.SetPixel(0, 0, Color.White);
				bitmap.Save(path, format);
			}
		}

		/// <summary>The 24-bit and the indexed image of a new folder.</summary>
		private static readonly string[] Kinds = { "red sunset.png", "blue sea.gif" };

		private static void WaitFor(Func<bool> condition, int milliseconds = 20000)
		{
			DateTime deadline = DateTime.Now.AddMilliseconds(milliseconds);
			while (!condition() && DateTime.Now < deadline)
			{
				Application.DoEvents();
				// Sleeping 20 ms between pumps gives download threads time to progress without a
				// busy loop. The default limit is 20 seconds.
				Thread.Sleep(20);
			}
			Assert.True(condition());
		}

		private static T Field<T>(object owner, string name)
		{
			return ProgramRunner.Field<T>(owner, name);
		}

		/// <summary>Chooses a new folder as Choose Location's dialog does and clicks the local image of the name (red sunset first).</summary>
		private static WebImage ShowLocalImage(MainForm form, string name = "red sunset.png")
		{
			ApplicationCommands.LocalImagesLocation.Data = MakeFolder();
			Field<Ribbon>(form, "Ribbon").CurrentTabPage = Field<RibbonTabPage>(form, "LocalImagesRibbonTabPage");
			Application.DoEvents();
			// The index comes from Program.LocalImages by file-name suffix, which relies on the
			// gallery showing the images in that list's order.
			ClickItem(Field<Gallery>(form, "LocalImagesGallery"), Program.LocalImages.FindIndex(i => i.ImageUrl.EndsWith(name)));
			// The main window's handler is the last one the finished download calls.
			RibbonContextualTabGroup imageTab = Field<RibbonContextualTabGroup>(form, "ImageContextualTabGroup");
			WaitFor(() => imageTab.Visible);
			return Program.CurrentImage;
		}

		private static void ClickItem(Gallery gallery, int index)
		{
			// Items are taken to start 2 pixels in and sit side by side, each ItemWidth wide, and
			// the click lands mid-item 20 pixels down. For example, with ItemWidth 100, index 1 is
			// clicked at x = 2 + 100 + 50 = 152.
			ProgramRunner.Mouse(gallery, "OnMouseClick", 2 + index * gallery.ItemWidth + gallery.ItemWidth / 2, 20);
		}

		private static Color Pixel(Image image, int x = 30, int y = 20)
		{
			// A GDI+ bitmap cannot be used from two threads at once, so the read holds a lock on
			// the image object itself.
			lock (image)
			{
				return ((Bitmap)image).GetPixel(x, y);
			}
		}

		private static BottomPane Pane(MainForm form)
		{
			return Field<BottomPane>(form, "BottomPane");
		}

		[Fact]
		public void StartShowsTheRibbonTheImageAreaAndTheBottomPane()
		{
			Run(form =>
			{
				Assert.Equal("Elegant Image Viewer Sample", form.Text);
				Ribbon ribbon = Field<Ribbon>(form, "Ribbon");
				Assert.Equal("Google Images", ribbon.CurrentTabPage.Text);
				Assert.Equal(new[] { "Local Images", "Google Images" }, ribbon.TabPages.Select(p => p.Text));
				Assert.Equal("Image", ribbon.ContextualTabGroups.Single().Caption);
				Assert.True(Field<ImageViewerControl>(form, "ImageViewerControl").Visible);
				Assert.Null(Program.CurrentImage);
				Assert.True(Pane(form).Visible);
				Assert.False(Field<Control>(Pane(form), "RotateImageClockwiseButton").Enabled);
			});
		}

		[Fact]
		public void ChosenLocationFillsTheLocalGalleryAndAClickShowsTheImage()
		{
			Run(form =>
			{
				WebImage image = ShowLocalImage(form);
				Gallery gallery = Field<Gallery>(form, "LocalImagesGallery");
				// The three items are the three files that MakeFolder wrote.
				Assert.Equal(3, gallery.Items.Count);
				Assert.Contains(image, Program.LocalImages);
				Assert.Equal(WebImageCollectionSource.Local, Program.CurrentImageSource);
				Assert.Equal(Red, Pixel(image.Image));
			});
		}

		[Fact]
		public void SearchSaysItCannotConnectWithoutTheFolderAndDownloadsWhatItFindsOverHttp()
		{
			Run(form =>
			{
				// With the variable unset, the search has no folder to read, and the program is
				// expected to report a connection failure.
				Environment.SetEnvironmentVariable("IMAGE_SEARCH_FOLDER", null);
				string shown = null;
				// The message box is modal, so Execute does not return until it closes. This 100
				// ms timer keeps ticking inside the box's loop, reads its text and closes it.
				System.Windows.Forms.Timer closer = new System.Windows.Forms.Timer { Interval = 100 };
				closer.Tick += (sender, e) =>
				{
					Form box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Text == "Image Viewer Sample");
					if (box == null)
						return;
					shown = Field<string>(box, "msgbox_text");
					box.Close();
				};
				closer.Start();
				ApplicationCommands.FetchGoogleImages.Execute();
				closer.Dispose();
				Assert.Equal("Cannot connect to server.", shown);
				Gallery gallery = Field<Gallery>(form, "GoogleImagesGallery");
				Assert.Empty(gallery.Items);

				Environment.SetEnvironmentVariable("IMAGE_SEARCH_FOLDER", MakeFolder());
				System.Windows.Forms.TextBox editor = Field<TextBox>(form, "GoogleImagesSearchStringTextBox").Controls.OfType<System.Windows.Forms.TextBox>().Single();
				editor.Text = "red";
				// OnKeyDown is invoked with Enter, as a key press in the search box would be, to
				// start the search.
				typeof(System.Windows.Forms.Control).GetMethod("OnKeyDown", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(editor, new object[] { new KeyEventArgs(Keys.Enter) });
				ClickItem(gallery, 0);
				WebImage image = Program.CurrentImage;
				Assert.Equal(WebImageCollectionSource.Search, Program.CurrentImageSource);
				// Both downloads finish on other threads, so the image and its thumbnail are each
				// awaited.
				WaitFor(() => image.Image != null && image.ImageThumbnail != null);
				Assert.Equal(Red, Pixel(image.Image));
				Assert.Equal(100, image.ImageDownloadPercentage);
				Assert.Equal(100, image.ImageThumbnailDownloadPercentage);
			});
		}

		[Fact]
		public void PreviousAndNextStepThroughTheListAndWrap()
		{
			Run(form =>
			{
				ShowLocalImage(form);
				ApplicationCommands.CurrentImage.Data = Program.LocalImages[0];
				// With three images, Previous from index 0 wraps to 2, and two Next presses from 2
				// go to 0 and then to 1.
				ProgramRunner.Click(Field<Control>(Pane(form), "PreviousImageButton"));
				Assert.Same(Program.LocalImages[2], Program.CurrentImage);
				ProgramRunner.Click(Field<Control>(Pane(form), "NextImageButton"));
				ProgramRunner.Click(Field<Control>(Pane(form), "NextImageButton"));
				Assert.Same(Program.LocalImages[1], Program.CurrentImage);
			});
		}

		[Fact]
		public void SlideShowStepsToTheNextImageAndDisablesTheControls()
		{
			Run(form =>
			{
				WebImage first = ShowLocalImage(form);
				ToggleButton toggle = Field<ToggleButton>(Pane(form), "SlideShowToggleButton");
				ProgramRunner.Click(toggle);
				try
				{
					Assert.True((bool)ApplicationCommands.SlideShow.Data);
					Assert.True(toggle.Pressed);
					Assert.False(Field<Gallery>(form, "LocalImagesGallery").Enabled);
					Assert.False(Field<Control>(Pane(form), "ImageZoomDropDown").Enabled);
					Assert.False(Field<Control>(Pane(form), "RotateImageCounterclockwiseButton").Enabled);
					// The slide show swaps the current image on a timer. The finally block
					// releases the toggle even when an assert fails, so it does not keep running.
					WaitFor(() => Program.CurrentImage != first);
				}
				finally
				{
					ProgramRunner.Click(toggle);
				}
				Assert.True(Field<Gallery>(form, "LocalImagesGallery").Enabled);
			});
		}

		[Fact]
		public void ZoomSliderSetsTheScaleAndTheSizeSwitchGoesBackToActualSize()
		{
			Run(form =>
			{
				ShowLocalImage(form);
				ProgramRunner.Click(Field<Control>(Pane(form), "ImageZoomDropDown"));
				Popup popup = Field<Popup>(Pane(form), "ImageZoomPopup");
				Assert.True(popup.IsShown);
				Slider slider = popup.Controls.OfType<Slider>().Single();
				// The slider starts at 25 for scale 1.0, and a press at its middle sets 100 and
				// scale 4.0; both pairs fit scale = value / 25.
				Assert.Equal(25, slider.Value);
				ProgramRunner.Mouse(slider, "OnMouseDown", slider.Width / 2, 0);
				Assert.Equal(100, slider.Value);
				Assert.Equal(4.0, Program.ImageScaleFactor);
				popup.Hide();
				ProgramRunner.Click(Field<Control>(Pane(form), "ImageSizeSwitchButton"));
				Assert.Equal(1.0, Program.ImageScaleFactor);
				Assert.Equal(25, slider.Value);
			});
		}

		[Fact]
		public void RotateTurnsTheImageBothWays()
		{
			Run(form =>
			{
				foreach (string kind in Kinds)
				{
					WebImage image = ShowLocalImage(form, kind);
					Color corner = Pixel(image.Image, 0, 0);
					// Clockwise on the 60x40 image gives 40x60 and moves the white corner to the
					// top right (39,0). Two counterclockwise turns after that leave it at the
					// bottom left (0,59).
					ProgramRunner.Click(Field<Control>(Pane(form), "RotateImageClockwiseButton"));
					Assert.Equal(new Size(40, 60), image.Image.Size);
					Assert.Equal(corner, Pixel(image.Image, 39, 0));
					Assert.Equal(new Size(40, 60), image.ImageThumbnail.Size);
					ProgramRunner.Click(Field<Control>(Pane(form), "RotateImageCounterclockwiseButton"));
					ProgramRunner.Click(Field<Control>(Pane(form), "RotateImageCounterclockwiseButton"));
					Assert.Equal(corner, Pixel(image.Image, 0, 59));
				}
			});
		}

		[Fact]
		public void GrayscaleSepiaAndNegativeChangeTheImageAndItsThumbnail()
		{
			Run(form =>
			{
				foreach (string kind in Kinds)
				{
					WebImage image = ShowLocalImage(form, kind);
					Color before = Pixel(image.Image);
					// The expected negative takes each channel's complement to 255. For example,
					// red (200,60,40) becomes (55,195,215).
					Color negative = Color.FromArgb(255 - before.R, 255 - before.G, 255 - before.B);
					ProgramRunner.Click(Field<Button>(form, "NegativeImageEffectButton"));
					Assert.Equal(negative, Pixel(image.Image));
					Assert.Equal(negative, Pixel(image.ImageThumbnail));
					ProgramRunner.Click(Field<Button>(form, "SepiaImageEffectButton"));
					Color sepia = Pixel(image.Image);
					// Sepia is checked only for its warm order R > G > B, and grayscale only for
					// equal channels, not for exact values.
					Assert.True(sepia.R > sepia.G && sepia.G > sepia.B);
					ProgramRunner.Click(Field<Button>(form, "GrayscaleImageEffectButton"));
					Color gray = Pixel(image.Image);
					Assert.True(gray.R == gray.G && gray.G == gray.B);
				}
			});
		}

		[Fact]
		public void BrightnessAndContrastSlidersChangeTheImageLiveAndCancelRestoresIt()
		{
			Run(form =>
			{
				foreach (string kind in Kinds)
				{
					WebImage image = ShowLocalImage(form, kind);
					Color before = Pixel(image.Image);
					foreach (string name in new[] { "AdjustImageBrightnessDropDown", "AdjustImageContrastDropDown" })
					{
						DropDown dropDown = Field<DropDown>(form, name);
						ProgramRunner.Click(dropDown);
						System.Windows.Forms.Control child = dropDown.Popup.Child;
						// Setting the slider straight to 200 must change the image at once, before
						// anything confirms it.
						child.Controls.OfType<Slider>().Single().Value = 200;
						Assert.NotEqual(before, Pixel(image.Image));
						LinkLabel cancel = child.Controls.OfType<LinkLabel>().Single();
						// OnLinkClicked is invoked with the link's first Link, as a click on the
						// cancel text would do.
						typeof(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(cancel, new object[] { new LinkLabelLinkClickedEventArgs(cancel.Links[0]) });
						Assert.Equal(before, Pixel(image.Image));
						Assert.False(dropDown.Popup.IsShown);
					}
				}
			});
		}

		[Fact]
		public void RecolorPreviewsTheHoveredItemAndAppliesTheClickedOne()
		{
			Run(form =>
			{
				foreach (string kind in Kinds)
				{
					WebImage image = ShowLocalImage(form, kind);
					Color before = Pixel(image.Image);
					Field<Ribbon>(form, "Ribbon").CurrentTabPage = Field<RibbonTabPage>(form, "ImageAdjectmentsRibbonTabPage");
					Application.DoEvents();
					Gallery gallery = Field<Gallery>(form, "ImageColorAdjustmentGallery");
					// x is the middle of the first colour item, and adding ItemWidth moves the
					// hover to the second item.
					int x = 2 + gallery.ItemWidth / 2;
					ProgramRunner.Mouse(gallery, "OnMouseMove", x, 20);
					Color tinted = Pixel(image.Image);
					Assert.NotEqual(before, tinted);
					ProgramRunner.Mouse(gallery, "OnMouseMove", x + gallery.ItemWidth, 20);
					Assert.NotEqual(tinted, Pixel(image.Image));
					// Leaving the gallery must undo the preview. A click on the first item must
					// then apply exactly the colour its hover showed.
					typeof(System.Windows.Forms.Control).GetMethod("OnMouseLeave", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(gallery, new object[] { EventArgs.Empty });
					Assert.Equal(before, Pixel(image.Image));
					ProgramRunner.Mouse(gallery, "OnMouseClick", x, 20);
					Assert.Equal(tinted, Pixel(image.Image));
				}
			});
		}

		[Fact]
		public void MakeACopySavesTheImageInTheChosenFormat()
		{
			Run(form =>
			{
				ShowLocalImage(form);
				string target = Path.Combine(MakeFolder(), "copy.png");
				System.Windows.Forms.Timer answer = new System.Windows.Forms.Timer { Interval = 200 };
				answer.Tick += (sender, e) =>
				{
					// The save dialog is taken to be the last visible open form other than the
					// main window. The timer stops as soon as it is found, so it answers once.
					Form dialog = Application.OpenForms.Cast<Form>().LastOrDefault(f => f != form && f.Visible);
					if (dialog == null)
						return;
					answer.Stop();
					// The name box is recognised by the suggested name. Typing the full target
					// path into it makes the dialog's current folder irrelevant.
					System.Windows.Forms.ComboBox name = All(dialog).OfType<System.Windows.Forms.ComboBox>().First(c => c.Text == "red sunset.png");
					name.Text = target;
					All(dialog).OfType<System.Windows.Forms.Button>().First(b => b.Text == "Save").PerformClick();
				};
				answer.Start();
				ProgramRunner.Click(Field<Button>(form, "MakeImageCopyButton"));
				answer.Dispose();
				// The copy is opened under the extension .Png, which the program is expected to
				// give it. The asserts check that it kept the PNG format and the 60x40 size.
				using (Image copy = Image.FromFile(Path.ChangeExtension(target, ".Png")))
				{
					Assert.Equal(ImageFormat.Png, copy.RawFormat);
					Assert.Equal(new Size(60, 40), copy.Size);
				}
			});
		}

		/// <summary>
		/// Yields every descendant depth-first, each child before its own children, so controls
		/// nested inside the dialog's panels are found too.
		/// </summary>
		private static System.Collections.Generic.IEnumerable<System.Windows.Forms.Control> All(System.Windows.Forms.Control parent)
		{
			foreach (System.Windows.Forms.Control child in parent.Controls)
			{
				yield return child;
				foreach (System.Windows.Forms.Control grandChild in All(child))
					yield return grandChild;
			}
		}

		[Fact]
		public void ImageTabShowsOnlyWhileAnImageIsLoaded()
		{
			Run(form =>
			{
				RibbonContextualTabGroup imageTab = Field<RibbonContextualTabGroup>(form, "ImageContextualTabGroup");
				Assert.False(imageTab.Visible);
				WebImage image = ShowLocalImage(form);
				Assert.True(imageTab.Visible);
				Ribbon ribbon = Field<Ribbon>(form, "Ribbon");
				ribbon.CurrentTabPage = imageTab.TabPages[0];

				string broken = Path.Combine(MakeFolder(), "broken.png");
				// A file whose bytes are not an image makes the download fail. The tab group must
				// then hide and the ribbon fall back to Local Images.
				File.WriteAllText(broken, "not an image");
				WebImage brokenImage = new WebImage("file://" + broken, "file://" + broken);
				ApplicationCommands.CurrentImage.Data = brokenImage;
				WaitFor(() => brokenImage.ImageDownloadError);
				Application.DoEvents();
				Assert.False(imageTab.Visible);
				Assert.Equal("Local Images", ribbon.CurrentTabPage.Text);

				// An image that finishes after the user has moved on leaves the tab to the one shown now.
				string path = Path.Combine(MakeFolder(), "red sunset.png");
				using (HeldServer server = new HeldServer(path))
				{
					WebImage first = new WebImage("file://" + path, "file://" + path);
					ApplicationCommands.CurrentImage.Data = first;
					ApplicationCommands.CurrentImage.Data = new WebImage(server.Url, "file://" + path);
					WaitFor(() => first.Image != null);
					// The pause gives first's completion, which arrives after it stopped being
					// current, time to be handled before the held response is released.
					Thread.Sleep(200);
					server.Release();
					WaitFor(() => imageTab.Visible);
				}
			});
		}

		/// <summary>Answers one HTTP request on a free 127.0.0.1 port with the file, once released.</summary>
		private sealed class HeldServer : IDisposable
		{
			/// <summary>
			/// Port 0 lets the system pick a free port, and the real port is read from
			/// LocalEndpoint after Start.
			/// </summary>
			private readonly TcpListener _listener = new TcpListener(IPAddress.Loopback, 0);
			private readonly ManualResetEvent _released = new ManualResetEvent(false);

			public HeldServer(string file)
			{
				_listener.Start();
				Url = "http://127.0.0.1:" + ((IPEndPoint)_listener.LocalEndpoint).Port + "/" + Path.GetFileName(file);
				byte[] body = File.ReadAllBytes(file);
				// A single background thread serves one connection. It reads request lines until
				// the blank line that ends the headers, then waits for release before it answers.
				new Thread(() =>
				{
					using (TcpClient client = _listener.AcceptTcpClient())
					using (NetworkStream stream = client.GetStream())
					{
						StreamReader reader = new StreamReader(stream);
						while (!string.IsNullOrEmpty(reader.ReadLine()))
						{
						}
						// The response is held here, so the client's download stays unfinished
						// until Release or Dispose sets the event.
						_released.WaitOne();
						byte[] head = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK\r\nContent-Length: " + body.Length + "\r\nConnection: close\r\n\r\n");
						stream.Write(head, 0, head.Length);
						stream.Write(body, 0, body.Length);
					}
				}) { IsBackground = true }.Start();
			}

			public string Url { get; private set; }

			public void Release()
			{
				_released.Set();
			}

			public void Dispose()
			{
				// The event is set first, so a thread waiting on it can write and end before the
				// listener stops.
				_released.Set();
				_listener.Stop();
			}
		}
	}
}
