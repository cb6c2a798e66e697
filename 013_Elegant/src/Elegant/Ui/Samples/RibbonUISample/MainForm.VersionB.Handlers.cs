/*
 * Runs the sample main form at run time. On load it docks an informativeness indicator on the left
 * and a fill content panel, then wires resize, timer, ribbon and backstage view events to keep
 * them current. The page count text box and its increment and decrement buttons keep the value
 * between 1 and MaxPageCount, and two zoom sliders map slider positions to percentages. The first
 * time the backstage view opens, shortcuts in the user's Recent folder are resolved into recent
 * file and place pin lists. Those lists then feed quick access buttons inserted after the Open
 * button, and _bvQuickAccessItemCount records how many buttons to remove before the next refill.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator;
using Elegant.Ui.Samples.RibbonUISample.Properties;
using Microsoft.VisualBasic.FileIO;

using IWshRuntimeLibrary;

namespace Elegant.Ui.Samples.RibbonUISample
{
  /// <summary>
  /// The MainForm.
  /// </summary>
  public partial class MainForm : Form
  {
    /// <summary>
    /// Raises the <see cref="Form.OnLoad"/> event.
    /// </summary>
    protected override void OnLoad(EventArgs e)
    {
      // Without glass, the background and the TransparencyKey are set to the same colour, so
      // WinForms renders fuchsia pixels of the form as transparent.
      if (!formFrameSkinner1.GlassEnabled)
      {
        BackColor = Color.Fuchsia;
        TransparencyKey = Color.Fuchsia;
      }

      _ribbonInformativenessIndicator = new RibbonInformativenessIndicator(
        SampleRibbon)
                                        {
                                          Font = SystemFonts.MenuFont,
                                          Dock = DockStyle.Left,
                                          Width = 350
                                        };

      // set default visual theme
      ChangeVisualTheme(EmbeddedTheme.FluentBlue, true);
      // WinForms docks controls from the back of the z-order to the front, so the left-docked
      // indicator is brought forward first and the fill panel last; that way the fill panel takes
      // only the space left over.
      Controls.Add(_ribbonInformativenessIndicator);
      _ribbonInformativenessIndicator.BringToFront();

      _contentPanel = new ContentPanel(){Dock = DockStyle.Fill};
      Controls.Add(_contentPanel);
      _contentPanel.BringToFront();

      // An InvalidOperationException thrown from the base Load handling is caught and ignored, so
      // the form still finishes loading.
      try
      {
        base.OnLoad(e);
      }
      catch (InvalidOperationException)
      {

      }
    }

    /// <summary>
    /// Paints the background of the form.
    /// </summary>
    /// <param name="e">A <see cref="PaintEventArgs"/> that contains the event data.</param>
    protected override void OnPaintBackground(PaintEventArgs e)
    {
      // Paints the whole client area with _formBackColor instead of the default back colour.
      e.Graphics.FillRectangle(new SolidBrush(_formBackColor), ClientRectangle);
    }

    /// <summary>
    /// Handles the SizeChanged event of the MainForm control.
    /// </summary>
    private void MainForm_SizeChanged(object sender, EventArgs e)
    {
      if (_ribbonInformativenessIndicator != null)
      {
        _ribbonInformativenessIndicator.PerformLayout();
        _ribbonInformativenessIndicator.Invalidate(true);
      }
      // Each resize starts the timer, and the tick handler stops it again, so screen tips are
      // refreshed once per start instead of on every interval.
      if (_indicatorUpdateTimer != null)
      {
        _indicatorUpdateTimer.Start();
      }
    }

    /// <summary>
    /// Handles the Tick event of the indicator update timer.
    /// </summary>
    private void IndicatorUpdateTimer_Tick(object sender, EventArgs e)
    {
      // Stopping first makes this a one-shot update until the next resize restarts the timer.
      _indicatorUpdateTimer.Stop();

      if (_ribbonInformativenessIndicator == null)
      {
        return;
      }

      _ribbonInformativenessIndicator.UpdateScreenTips();
    }

    /// <summary>
    /// Raises the <see cref="Form.Closing"/> event.
    /// </summary>
    /// <param name="e">A <see cref="CancelEventArgs"/> that contains the event data.</param>
    protected override void OnClosing(CancelEventArgs e)
    {
      // State is saved before the base Closing handlers run, so it is saved even if one of them
      // cancels the close.
      PersistentStateManager.SaveToIsolatedStorageForDomain();

      base.OnClosing(e);
    }

    private void CloseOfApplicationMenuButton_Click(object sender, EventArgs e)
    {
      Close();
    }

    private void ProgressBarTimer_Tick(object sender, EventArgs e)
    {
      // Steps the bar forward by one and wraps it. With a range of 0 to 100, a value of 100
      // becomes 101, which is above the maximum, so it resets to 0.
      int value = TestProgressBar.Value + 1;
      if (value > TestProgressBar.Maximum)
      {
        value = TestProgressBar.Minimum;
      }
      TestProgressBar.Value = value;
    }

    private void PlayTestProgressBarToggleButton_PressedChanged(object sender, EventArgs e)
    {
      // The timer runs only while the toggle button is pressed.
      _progressBarTimer.Enabled = PlayTestProgressBarToggleButton.Pressed;
    }

    private void ApplicationMenu_OptionsButtonClick(object sender, EventArgs e)
    {
      ShowOptionsForm();
    }

    private void ShowOptionsForm()
    {
      // The dialog is modal to this form, and the using block disposes it once it closes.
      using (OptionsForm form = new OptionsForm())
      {
        form.Owner = this;
        form.ShowDialog(this);
      }
    }

    /// <summary>
    /// Raises the <see cref="Form.Shown"/> event.
    /// </summary>
    /// <param name="e">A <see cref="EventArgs"/> that contains the event data.</param>
    protected override void OnShown(EventArgs e)
    {
      SampleRibbon.ApplicationButtonAnimationEnabled = Settings.Default.ApplicationButtonAnimationEnabled;
      base.OnShown(e);
      // Called after the base Shown handling so the form comes to the foreground once it is
      // visible.
      Activate();
    }

    private void ShowContextualTabsCheckBox_CheckedChanged(object sender, EventArgs e)
    {
      bool showTabs = ShowContextualTabsCheckBox.Checked;
      PictureToolsContextualTabGroup.Visible = showTabs;
      EquationToolsContextualTabGroup.Visible = showTabs;
    }

    private void RtlCheckBoxCheckedChanged(object sender, EventArgs e)
    {
      if (RTLCheckBox.Checked)
      {
        // RightToLeftLayout mirrors the form only together with RightToLeft.Yes, so both are
        // switched together, and popups get the same direction through Popup.DefaultRightToLeft.
        RightToLeftLayout = true;
        RightToLeft = RightToLeft.Yes;
        Popup.DefaultRightToLeft = RightToLeft.Yes;
      }
      else
      {
        RightToLeftLayout = false;
        RightToLeft = RightToLeft.No;
        Popup.DefaultRightToLeft = RightToLeft.No;
      }
    }

    private void Ribbon_MinimizedChanged(object sender, EventArgs e)
    {
      Invalidate();
    }

    private void ZoomSlider_ValueChanged(object sender, SliderValueChangedEventArgs e)
    {
      // Only the label is updated here; unlike the print page slider, no preview is resized.
      ScaleIndicatorButton.Text = String.Format("{0}%", ReflectZoomSliderValueChanged(ZoomSlider));
    }

    private void ReflectPrintPreviewPictureBoxSize(int zoomSliderValue)
    {
      // Scales the stored original size by the zoom percentage. For example, 600x800 at a value of
      // 50 becomes 300x400.
      int newWidth = Convert.ToInt32(_printPreviewOriginalSize.Width * (zoomSliderValue / 100f));
      int newHeight = Convert.ToInt32( _printPreviewOriginalSize.Height * (zoomSliderValue / 100f));

      int left = 0;
      int top = 0;
      // Centres the picture in the panel on each axis where it is smaller. A 300 wide picture in a
      // 500 wide panel gets left = 100. A picture wider than the panel stays at 0.
      if (PrintPreviewPanel.Width > newWidth)
      {
        left = (PrintPreviewPanel.Width - newWidth) / 2;
      }

      if (PrintPreviewPanel.Height > newHeight)
      {
        top = (PrintPreviewPanel.Height - newHeight) / 2;
      }

      PrintPreviewPictureBox.Bounds = new Rectangle(left, top,
                                                    newWidth, newHeight);
    }

    /// <summary>
    /// Maps a slider position to a zoom percentage along two linear halves. Positions up to the
    /// midpoint cover 10 to 100 and positions above it cover 100 to 500. With Minimum 0 and Maximum
    /// 100 the midpoint is 50: position 0 gives 10, 25 gives 10 + 45 = 55, 50 gives 100, 75 gives
    /// 100 + 200 = 300, and 100 gives 500.
    /// </summary>
    private static int ReflectZoomSliderValueChanged(Slider slider)
    {
      int middle = (slider.Maximum - slider.Minimum) / 2;
      int value;

      if (slider.Value <= middle)
      {
        value = 10;

        // At the minimum position the result stays at 10.
        if (slider.Value > slider.Minimum)
        {
          value += Convert.ToInt32((float)slider.Value / (float)middle * 90f);
        }
      }
      else
      {
        value = 100;
        value += Convert.ToInt32((float)(slider.Value - middle) / (float)middle * 400f);
      }
      return value;
    }

    private void PrintPageZoomSlider_ValueChanged(object sender, SliderValueChangedEventArgs e)
    {
      int value = ReflectZoomSliderValueChanged(PrintPageZoomSlider);
      PrintPageZoomButton.Text = String.Format("{0}%", value);

      ReflectPrintPreviewPictureBoxSize(value);
    }

    private void CountOfPagesButton_Click(object sender, EventArgs e)
    {
      // Expects the text to be an integer. Otherwise the text box is validated instead.
      int value;
      if (!int.TryParse(NumberOfPageTextBox.Text, out value))
      {
        ValidateNumberOfPageTextBox();
        return;
      }

      // Any sender other than the increment button is treated as decrement. The result is clamped
      // to the range 1 to MaxPageCount before being written back.
      if (sender == IncrementCountOfPagesButton)
      {
        value++;
        if (value > MaxPageCount)
        {
          value = MaxPageCount;
        }
      }
      else
      {
        value--;
        if (value < 1)
        {
          value = 1;
        }
      }
      NumberOfPageTextBox.Text = value.ToString();
      UpdateIncrementDecrementButtonsState(value);
    }

    private void UpdateIncrementDecrementButtonsState(int pageNumber)
    {
      // At 1 decrement is disabled, and at MaxPageCount increment is disabled.
      DecrementCountOfPagesButton.Enabled = pageNumber > 1;
      IncrementCountOfPagesButton.Enabled = pageNumber < MaxPageCount;
    }

    private void NumberOfPageTextBox_TextChanged(object sender, EventArgs e)
    {
      int pageNumber;
      if (!int.TryParse(NumberOfPageTextBox.Text, out pageNumber))
      {
        return;
      }

      if (pageNumber < 1)
      {
        return;
      }
    }

    private void NumberOfPageTextBox_Validating(object sender, CancelEventArgs e)
    {
      ValidateNumberOfPageTextBox();
    }
    
    private void ValidateNumberOfPageTextBox()
    {
      int pageNumber;
      // When parsing fails, TryParse leaves pageNumber at 0. The text is reset to "1", but the
      // buttons are updated for 0, which disables decrement.
      if (!int.TryParse(NumberOfPageTextBox.Text, out pageNumber))
      {
        NumberOfPageTextBox.Text = 1.ToString();
        UpdateIncrementDecrementButtonsState(pageNumber);
      }
      else if (pageNumber < 1 || pageNumber > MaxPageCount)
      {
        NumberOfPageTextBox.Text = MaxPageCount.ToString();
        UpdateIncrementDecrementButtonsState(MaxPageCount);
      }
    }

    private void NumberOfPageTextBox_KeyDown(object sender, KeyEventArgs e)
    {
      // Pressing Enter applies the same validation that runs when focus leaves the box.
      if (e.KeyData == Keys.Return)
      {
        ValidateNumberOfPageTextBox();
      }
    }

    /// <summary>
    /// Hooks one shared handler to the toggle buttons of the listed popup menus. Each call adds the
    /// handler again, so running it twice fires the handler twice per change.
    /// </summary>
    private void AdvisePopupsVisibleChangedEvent()
    {
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu65);
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu66);
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu67);
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu68);
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu69);
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu71);
      AdvisePopupMenuToggleButtonsPressedChangedEvent(popupMenu72);
    }

    private void AdvisePopupMenuToggleButtonsPressedChangedEvent(PopupMenu menu)
    {
      // Only items that are ToggleButton get the handler; all other controls in the menu are
      // skipped.
      foreach (Control control in menu.Items)
      {
        ToggleButton button = control as ToggleButton;
        if (button != null)
        {
          button.PressedChanged += PopupMenuToggleButton_PressedChangedCommonHandler;
        }
      }
    }

    /// <summary>
    /// Climbs from the button to its parent popup menu and then to the drop down that owns it. If
    /// any link is missing, nothing happens.
    /// </summary>
    private void PopupMenuToggleButton_PressedChangedCommonHandler(object sender, EventArgs e)
    {
      ToggleButton button = sender as ToggleButton;
      if (button == null)
      {
        return;
      }

      PopupMenu menu = Popup.GetParentPopup(button) as PopupMenu;
      if (menu == null)
      {
        return;
      }

      DropDown dropDown = menu.Owner as DropDown;
      if (dropDown == null)
      {
        return;
      }

      // Only a newly pressed button is reflected. The drop down then shows that choice's large
      // image, text and description, and releasing a button leaves the drop down unchanged.
      if (button.Pressed)
      {
        Image image = button.DefaultLargeImage;

        // Margins drop down button shows the image scaled to 32x32
        if (dropDown == PrintMarginsDropDown)
        {
          // The large image is redrawn onto a new 32x32 bitmap so the margins drop down gets an
          // image of that size.
          Bitmap scaledImage = new Bitmap(32, 32);
          using (Graphics g = Graphics.FromImage(scaledImage))
          {
            g.DrawImage(image, new Rectangle(new Point(0, 0), scaledImage.Size));

            image = scaledImage;
          }
        }

        dropDown.DefaultLargeImage = image;
        dropDown.Text = button.Text;
        dropDown.DescriptionText = button.DescriptionText;
      }
    }

    private void BackstageViewOptionsButton_Click(object sender, EventArgs e)
    {
      CloseBackstageView();

      ShowOptionsForm();
    }

    private void BackstageViewExitButton_Click(object sender, EventArgs e)
    {
      Close();
    }

    private void BackstageViewButton_Click(object sender, EventArgs e)
    {
      CloseBackstageView();

      // The sender is cast to Button to show its caption in the message.
      MessageBox.Show(String.Format("'{0}' clicked", ((Button)sender).Text),
        "Elegant Ui", MessageBoxButtons.OK, MessageBoxIcon.Information);
    }

    /// <summary>
    /// Closes the BackstageView.
    /// </summary>
    private void CloseBackstageView()
    {
      SampleRibbon.BackstageViewVisible = false;
    }

    private void SampleBackstageView_VisibleChanged(object sender, EventArgs e)
    {
      // The status bar is disabled while the backstage view covers the form.
      StatusBar.Enabled = !SampleBackstageView.Visible;

      if (SampleBackstageView.Visible)
      {
        // The recent lists are filled lazily the first time the view opens, which can be slow
        // because shortcuts are resolved, so a wait cursor is shown. The Recent page is then
        // always selected on open.
        Cursor = Cursors.WaitCursor;
        EnsureRecentDocumentsListInitialized();
        SampleBackstageView.CurrentPage = BackstageViewRecentPage;
        Cursor = null;

        // The previous minimum size is saved on every show and restored on hide. While the view is
        // visible the form cannot shrink below 600x400, scaled by ContentScale.
        _oldMinimumSize = MinimumSize;
        MinimumSize = ContentScale.ScaleSize(new Size(600, 400));
      }
      else
      {
        MinimumSize = _oldMinimumSize;
      }
    }

    private void EnsureRecentDocumentsListInitialized()
    {
      if (_recentDocumentsListInitialized)
      {
        return;
      }
      // The flag is set before populating, so population is attempted only once even if it throws.
      _recentDocumentsListInitialized = true;

      PopulateRecentLists();
    }

    private void EnableBackstageViewCheckBox_CheckedChanged(object sender, EventArgs e)
    {
      // Assigning null detaches the backstage view from the ribbon.
      SampleRibbon.BackstageView = EmableBackstageViewCheckBox.Checked ? SampleBackstageView : null;
    }

    private void PrintPreviewPanel_SizeChanged(object sender, EventArgs e)
    {
      // Recentres the picture box at its current size when the panel resizes. Unlike the zoom
      // path, this does not rescale it.
      if (PrintPreviewPanel.Visible)
      {
        int left = 0, top = 0;
        if (PrintPreviewPanel.Width > PrintPreviewPictureBox.Width)
        {
          left = (PrintPreviewPanel.Width - PrintPreviewPictureBox.Width) / 2;
        }

        if (PrintPreviewPanel.Height > PrintPreviewPictureBox.Height)
        {
          top = (PrintPreviewPanel.Height - PrintPreviewPictureBox.Height) / 2;
        }

        PrintPreviewPictureBox.Location = new Point(left, top);
      }
    }

    /// <summary>
    /// Populates the recent documents list.
    /// </summary>
    private void PopulateRecentLists()
    {
      // Every file in the user's Recent folder is read; only .lnk shortcuts are kept below.
      ReadOnlyCollection<string> shortcuts = FileSystem.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Recent));

      // Shortcuts are grouped by last access time. SortedList keeps the times in ascending order,
      // and several shortcuts can share one timestamp. RecentDocumentsMaxCount is only the initial
      // capacity, not a limit.
      SortedList<DateTime, List<FileInfo>> recentShortcuts = new SortedList<DateTime, List<FileInfo>>(RecentDocumentsMaxCount);
      foreach (string shortcutPath in shortcuts)
      {
        string extension = Path.GetExtension(shortcutPath);
        if (extension != ".lnk") // only shortcuts
        {
          continue;
        }

        FileInfo file = new FileInfo(shortcutPath);
        List<FileInfo> filesOnSameDate;
        if (recentShortcuts.TryGetValue(file.LastAccessTimeUtc, out filesOnSameDate))
        {
          filesOnSameDate.Add(file);
        }
        else
        {
          filesOnSameDate = new List<FileInfo>();
          filesOnSameDate.Add(file);
          recentShortcuts[file.LastAccessTimeUtc] = filesOnSameDate;
        }
      }

      List<string> targets = new List<string>(RecentDocumentsMaxCount);
      WshShell shell = new WshShell();

      int count = 0;
      // Reversing the ascending keys walks the shortcuts from newest to oldest, so the first
      // RecentDocumentsMaxCount resolved targets are the most recent.
      foreach (List<FileInfo> filesOnDate in recentShortcuts.Values.Reverse())
      {
        if (count >= RecentDocumentsMaxCount)
        {
          break;
        }

        foreach (FileInfo fileOnDate in filesOnDate)
        {
          if (count >= RecentDocumentsMaxCount)
          {
            break;
          }

          IWshShortcut shortcut;
          try
          {
            // The WSH COM object resolves each shortcut to its target path.
            shortcut = (IWshShortcut)shell.CreateShortcut(fileOnDate.FullName);
            if (string.IsNullOrEmpty(shortcut.TargetPath))
            {
              // Shortcuts with no target, and those whose resolution throws a COMException, are
              // skipped before the increment, so they do not count toward the limit.
              continue;
            }
            targets.Add(shortcut.TargetPath);
          }
          catch (COMException) // Bad shortcuts, shortcuts to removed items
          {
            continue;
          }

          count++;
        }
      }
      // Both lists are built from the same resolved targets, in newest-first order.
      PopulateRecentFilesList(targets);
      PopulateRecentPlacesList(targets);
    }

     /// <summary>
     /// Populates the recent files list.
     /// </summary>
    private void PopulateRecentFilesList(IEnumerable<string> files)
    {
      List<PinItem> pinnedItems = new List<PinItem>();
      foreach (string file in files)
      {
        // Each entry shows the file name, with the directory as its second text. It gets the large
        // shell icon for its extension and starts unpinned.
        pinnedItems.Add(new PinItem(Path.GetFileName(file),
                                    Path.GetDirectoryName(file),
                                    GetImageAssociatedWithFile(file, false),
                                    false,
                                    file));
      }
      // BeginInit and EndInit bracket the bulk add so the pin list handles the batch at once.
      RecentDocumentsPinList.BeginInit();
      RecentDocumentsPinList.Items.AddRange(pinnedItems.ToArray());
      RecentDocumentsPinList.EndInit();
    }

    /// <summary>
    /// Populates the recent places list.
    /// </summary>
    private void PopulateRecentPlacesList(IEnumerable<string> files)
    {
      // Keying a SortedList by directory removes duplicate folders and orders the places by path,
      // not by recency.
      SortedList<string, PinItem> directories = new SortedList<string, PinItem>();
      foreach (string file in files)
      {
        // GetDirectoryName returns null for a root path, so the path itself is used. For example,
        // "C:\Docs\a.txt" yields "C:\Docs" named "Docs", while "C:\" stays "C:\" and, because its
        // file name part is empty, is named "C:\".
        string directory = Path.GetDirectoryName(file) ?? file;
        if (!directories.ContainsKey(directory))
        {
          string name = Path.GetFileName(directory);
          if (string.IsNullOrEmpty(name))
          {
            name = directory;
          }
          PinItem pinItem = new PinItem(name,
                                        directory,
                                        Resources.RecentFolder_Large,
                                        false,
                                        directory);

          directories[directory] = pinItem;
        }
      }
      RecentPlacesPinList.BeginInit();
      RecentPlacesPinList.Items.AddRange(new List<PinItem>(directories.Values).ToArray());
      RecentPlacesPinList.EndInit();
    }

    /// <summary>
    /// Gets the image associated with file.
    /// </summary>
    public static Image GetImageAssociatedWithFile(string filePath, bool small)
    {
      string extension = Path.GetExtension(filePath);

      // Icons are cached per extension and per size. Every file with the same extension gets the
      // same Image instance, and files without an extension share the entry for an empty key.
      Dictionary<string, Image> imageCache = (small) ? FileSmallImageCache : FileLargeImageCache;
      Image image;
      if (imageCache.TryGetValue(extension, out image))
      {
        return image;
      }

      WinApi.SHFILEINFO shellFileInfo = new WinApi.SHFILEINFO();
      int cbSizeFileInfo = Marshal.SizeOf(shellFileInfo);

      // SHGFI_USEFILEATTRIBUTES makes the shell answer from the extension and the normal file
      // attribute alone, so the file does not need to exist.
      int flags = WinApi.SHGFI_ICON | WinApi.SHGFI_USEFILEATTRIBUTES;
      if (small)
      {
        flags |= WinApi.SHGFI_SMALLICON;
      }
      else
      {
        flags |= WinApi.SHGFI_LARGEICON;
      }

      WinApi.SHGetFileInfo(extension, WinApi.FILE_ATTRIBUTE_NORMAL, ref shellFileInfo,
                     cbSizeFileInfo, flags);

      Icon icon = null;
      try
      {
        // The shell icon handle is copied into a managed bitmap. The finally block then destroys
        // the native handle and disposes the wrapper even if the conversion fails.
        icon = Icon.FromHandle(shellFileInfo.hIcon);
        image = icon.ToBitmap();
      }
      finally
      {
        WinApi.DestroyIcon(shellFileInfo.hIcon);

        if (icon != null)
        {
          icon.Dispose();
        }
      }

      imageCache[extension] = image;

      return image;
    }

    private void RecentFilesCheckBox_CheckedChanged(object sender, EventArgs e)
    {
      RecentFilesNumericUpDown.Enabled = RecentFilesCheckBox.Checked;

      SampleBackstageView.BeginInit();
      // Turning the option on inserts the quick access buttons. Turning it off removes as many as
      // the current numeric value, plus the separator.
      if (RecentFilesCheckBox.Checked)
      {
        FillQuicklyAccessedBackstageViewItems();
      }
      else
      {
        RemoveQuicklyAccessedItems((int)RecentFilesNumericUpDown.Value);
      }
      SampleBackstageView.EndInit();
    }
 
    /// <summary>
    /// Gets the quickly accessed items insertion index. <seealso cref="FillQuicklyAccessedBackstageViewItems"/>
    /// </summary>
    private int GetQuicklyAccessedItemsInsertionIndex()
    {
      // Quick access items always start right after the Open button.
      return SampleBackstageView.Items.IndexOf(BackstageViewOpenButton) + 1;
    }

    /// <summary>
    /// Removes the quickly accessed items.
    /// </summary>
    /// <param name="count">The count.</param>
    private void RemoveQuicklyAccessedItems(int count)
    {
      // The count is limited to the number of recent documents. One more item is removed for the
      // separator that precedes the buttons, but only if there are any buttons.
      count = Math.Min(count, RecentDocumentsPinList.Items.Count);
      if (count > 0)
      {
        count++; // separator
      }

      int firstIndex = GetQuicklyAccessedItemsInsertionIndex();
      // Removing repeatedly at the same index works because each removal shifts the next item into
      // that position. A request for 4 with 3 recent documents removes 4 items: the separator and
      // 3 buttons.
      for (int i = 0; i < count; i++)
      {
        SampleBackstageView.Items.RemoveAt(firstIndex);
      }
    }

    /// <summary>
    /// Fills the quickly accessed backstage view items.
    /// </summary>
    private void FillQuicklyAccessedBackstageViewItems()
    {
      if (RecentFilesNumericUpDown.Value == 0 || RecentDocumentsPinList.Items.Count == 0)
      {
        return;
      }

      // Shows at most the numeric value's number of files. Pinned items fill the first slots, and
      // unpinned items fill the rest in list order.
      int count = Math.Min((int)RecentFilesNumericUpDown.Value,
                           RecentDocumentsPinList.Items.Count);
      PinItem[] fileItems = new PinItem[count];

      int pinnedIndex = 0;
      int unpinnedIndex = 0;

      int insertionIndex = GetQuicklyAccessedItemsInsertionIndex();

      // The separator takes the first slot. The post-increment moves insertionIndex past it, so
      // the buttons follow.
      SampleBackstageView.Items.Insert(insertionIndex++, new BackstageViewSeparator());
      for (int index = 0; index < count; index++)
      {
        BackstageViewButton button = new BackstageViewButton();
        if (RecentDocumentsPinList.PinnedItems.Length > 0 && pinnedIndex < RecentDocumentsPinList.PinnedItems.Length)
        {
          fileItems[index] = RecentDocumentsPinList.PinnedItems[pinnedIndex];
          button.Text = fileItems[index].Text;
          // The icon is looked up from the item text, which is the file name, so only its
          // extension matters.
          button.DefaultSmallImage = GetImageAssociatedWithFile(fileItems[index].Text, true);
          button.ScreenTip.Text = fileItems[index].ButtonTooltipText;
          pinnedIndex++;
        }
        else
        {
          fileItems[index] = RecentDocumentsPinList.UnpinnedItems[unpinnedIndex];
          button.Text = fileItems[index].Text;
          button.DefaultSmallImage = GetImageAssociatedWithFile(fileItems[index].Text, true);
          button.ScreenTip.Text = fileItems[index].ButtonTooltipText;
          unpinnedIndex++;
        }
        // The Open button's index does not change, so this evaluates to index + 1. The first
        // button gets "Y1", and the ninth, at index 8, gets key tip index 9.
        button.KeyTip = GetKeyTip(insertionIndex + index - GetQuicklyAccessedItemsInsertionIndex());
        SampleBackstageView.Items.Insert(insertionIndex + index, button);
      }
    }

    private static string GetKeyTip(int index)
    {
      string keyTip;
      if (index < 9) // key tips: Y0, ..., Y8, then Y0A, ..., Y0Z, Y1A, ...
      {
        keyTip = 'Y' + index.ToString();
      }
      else
      {
        // Beyond the single digits, the number is the letter group and the letter comes from
        // MapVirtualKey with map type 2, which converts a virtual key to its character. Index 9
        // gives "Y0A", 34 gives "Y0Z", and 35 gives "Y1A".
        keyTip = string.Format("Y{0}{1}", ((index - 9) / 26), (char) WinApi.MapVirtualKey(Convert.ToInt32(Keys.A) + ((index - 9) % 26), (uint) 2));
      }
      return keyTip;
    }

    private void RecentFilesNumericUpDown_ValueChanged(object sender, EventArgs e)
    {
      SampleBackstageView.BeginInit();
      // Removal uses the count stored from the previous change, because that is how many buttons
      // are currently inserted. The new value is stored only after the refill.
      RemoveQuicklyAccessedItems(_bvQuickAccessItemCount);
      FillQuicklyAccessedBackstageViewItems();
      SampleBackstageView.EndInit();

      _bvQuickAccessItemCount = (int)RecentFilesNumericUpDown.Value;
    }

    /// <summary>
    /// Handles the KeyDown event of the RecentFilesNumericUpDown control.
    /// </summary>
    private void RecentFilesNumericUpDown_KeyDown(object sender, KeyEventArgs e)
    {
      if (e.KeyCode == Keys.Return)
      {
        // Pressing Enter commits the text typed in the editor to the control.
        RecentFilesNumericUpDown.Text = RecentFilesNumericUpDown.TextEditor.Text;
      }
    }

    private void RecentDocumentsPinList_PinChanged(object sender, PinItemEventArgs e)
    {
      // Quick access buttons exist only while the option is checked. Otherwise a pin change does
      // not need to rebuild them.
      if (!RecentFilesCheckBox.Checked)
      {
        return;
      }

      SampleBackstageView.BeginInit();
      // Removing and refilling keeps the pinned-first order in sync with the pin list.
      RemoveQuicklyAccessedItems((int)RecentFilesNumericUpDown.Value);
      FillQuicklyAccessedBackstageViewItems();
      SampleBackstageView.EndInit();
    }

    private void NoColorToggleButton_Click(object sender, EventArgs e)
    {
      // The picker handler sets _colorChangedByColorPicker for its whole run, and this handler
      // returns early while the flag is set.
      if (_colorChangedByColorPicker) return;

      // Clearing the picker's selection means no highlight colour, and the toggle button is shown
      // pressed.
      TextHighlightColorPicker.SelectedItem = null;
      NoColorToggleButton.Pressed = true;
    }

    private void TextHighliteColorPicker_SelectedColorChanged(object sender, ColorPropertyChangedEventArgs e)
    {
      _colorChangedByColorPicker = true;

      try
      {
        // Keeps the toggle button in step with the picker: pressed when no colour is selected and
        // released otherwise. The finally block clears the flag even if this throws.
        if (TextHighlightColorPicker.SelectedItem != null)
        {
          NoColorToggleButton.Pressed = false;
        }
        else
        {
          NoColorToggleButton.Pressed = true;
        }
      }
      finally
      {
        _colorChangedByColorPicker = false;
      }
    }

    /// <summary> 
    /// Clean up any resources being used.
    /// </summary>
    /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    protected override void Dispose(bool disposing)
    {
      // Disposes the designer component container, if there is one, before the base form disposes
      // itself.
      if (disposing && (components != null))
      {
        components.Dispose();
      }
      base.Dispose(disposing);
    }

  }
}
