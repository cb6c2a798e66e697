using System;
using System.Drawing;
using System.Windows.Forms;


namespace Elegant.Ui.Samples.DataBindingSample {
	/// <summary>
	/// Window for data binding sample.
	/// </summary>
	public partial class MainForm : Form {
		/// <summary>
		/// Timer that moves through the records during the slide show.
		/// </summary>
		private Timer _SlideShowTimer;

		/// <summary>
		/// Initializes a new instance of the <see cref="MainForm"/> class.
		/// </summary>
		public MainForm() {
			InitializeComponent();

			// Adjust margins
			NameTextBox.Margin = new Padding(0, 0, 0, 10);
			OccupationTextBox.Margin = new Padding(0, 0, 0, 10);
			HomepageTextBox.Margin = new Padding(0, 0, 0, 10);
			AgeNumericUpDown.Margin = new Padding(0, 0, 0, 10);
			MarriedCheckBox.Margin = new Padding(0, 0, 0, 10);

			// Initialize the employees data set
			FillDataSet();
			// Rows must exist before the bindings are made, so the first record, its mark and the
			// button states all reflect record 0.
			InitializeBindings();

			// Initializing the slide show timer
			_SlideShowTimer = new Timer();
			_SlideShowTimer.Interval = 700; // 700 means 0.7 seconds
			_SlideShowTimer.Tick += SlideShowTimer_Tick;
		}

		/// <summary>
		/// Initializes the data sources of data-bound controls.
		/// </summary>
		private void InitializeBindings() {
			// Data bindings

			NameTextBox.DataBindings.Add(new Binding("Text", EmployeesDataSet, "EmployeesTable.Name"));
			// All bindings use the same data source and the EmployeesTable prefix, so they share
			// the binding manager that the navigation code moves; one Position change updates
			// every field.
			OccupationTextBox.DataBindings.Add(new Binding("Text", EmployeesDataSet, "EmployeesTable.Occupation"));
			HomepageTextBox.DataBindings.Add(new Binding("Text", EmployeesDataSet, "EmployeesTable.Homepage"));
			AgeNumericUpDown.DataBindings.Add(new Binding("Value", EmployeesDataSet, "EmployeesTable.Age"));
			MarriedCheckBox.DataBindings.Add(new Binding("Checked", EmployeesDataSet, "EmployeesTable.Married"));

			// Handle the event handling index change of binding context
			BindingContext[EmployeesDataSet, "EmployeesTable"].PositionChanged += BindingContext_PositionChanged;

			UpdateControlsEnabledState();

			// The handler is attached when the position is already 0, so it does not run for the
			// first record. This mark stands for that record.
			AddItemMark();
		}

		/// <summary>
		/// Handles the PositionChanged event of the employees binding manager.
		/// </summary>
		/// <param name="sender">The source of the event.</param>
		/// <param name="e">A <see cref="System.EventArgs"/> that contains the event data.</param>
		private void BindingContext_PositionChanged(object sender, EventArgs e) {
			// One mark for each record up to and including the current one: Position 0 gives 1
			// mark, and the last of the 17 records (Position 16) gives 17. An empty list has
			// Position -1, which gives no marks.
			int count = BindingContext[EmployeesDataSet, "EmployeesTable"].Position + 1;

			// Preventing to draw the deleted marks during the panel layout
			WinApi.SendMessage(ItemMarksPanel.Handle, (int)WinApi.WindowMessage.WM_SETREDRAW, IntPtr.Zero, IntPtr.Zero);

			ItemMarksPanel.SuspendLayout();
			// The marks are rebuilt from scratch on every move, so their count always equals
			// Position + 1 whatever the direction or size of the jump.
			ItemMarksPanel.Controls.Clear();

			for (int i = 0; i < count; i++) {
				AddItemMark();
			}

			ItemMarksPanel.ResumeLayout();

			// Allowing to draw the deleted marks after the panel layout
			WinApi.SendMessage(ItemMarksPanel.Handle, (int)WinApi.WindowMessage.WM_SETREDRAW, new IntPtr(1), IntPtr.Zero);

			// Redraw was switched off while the marks were replaced, so the panel has to be
			// repainted explicitly to show them.
			ItemMarksPanel.Refresh();
		}

		/// <summary>
		/// Adds the item mark.
		/// </summary>
		private void AddItemMark() {
			Panel panel = new Panel();
			panel.BackgroundImage = Properties.Resources.ItemMark;
			panel.BackgroundImageLayout = ImageLayout.Center;
			panel.Size = Properties.Resources.ItemMark.Size;
			// The 10 pixel right margin keeps adjacent marks apart.
			panel.Margin = new Padding(0, 0, 10, 0);
			ItemMarksPanel.Controls.Add(panel);
		}

		/// <summary>
		/// Fills the dataSet.
		/// </summary>
		private void FillDataSet() {
			// Row order here is the order used by paging and the slide show.
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("John Smith", "Driver", 40, true, "smithdriver123.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Alexander Grove", "Programmer", 25, false, "grovestreet.af.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Charles Seaman", "SEO", 32, true, "yahoo.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Philip Dyke", "Manager", 35, true, "google.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Joe Doorman", "President", 50, false, "microsoft.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Charles Poker", "Programmer", 23, true, "flickr.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Hilda Ginzberg", "Designer", 31, true, "adobe.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("John Steadyman", "Broker", 22, false, "cnn.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Helen Brolowski", "Designer", 28, false, "oswd.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Piter Moore", "Programmer", 27, true, "codeplex.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("John Lee", "Programmer", 32, true, "codeproject.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Patrick Southern", "Designer", 38, true, "bbc.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("John Doe", "Driver", 33, false, "ebay.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Hillary Picker", "Secretary", 24, false, "avon.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Charles Coane", "Programmer", 38, true, "sourceforge.org");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("Samuel Joker", "Designer", 29, true, "adobe.com");
			EmployeesDataSet.EmployeesTable.AddEmployeesTableRow("John Kicker", "Designer", 38, false, "bbc.com");
		}

		/// <summary>
		/// Handles the Click event of the Previous element.
		/// </summary>
		/// <param name="sender">The source of the event.</param>
		/// <param name="e">A <see cref="System.EventArgs"/> that contains the event data.</param>
		private void PreviousButton_Click(object sender, EventArgs e) {
			// Go to the Previous data element
			BindingContext[EmployeesDataSet, "EmployeesTable"].Position--;

			// Re-evaluated after the move so the button at the new end of the list becomes
			// disabled.
			UpdateControlsEnabledState();
		}

		/// <summary>
		/// Handles the Click event of the Next button.
		/// </summary>
		/// <param name="sender">The source of the event.</param>
		/// <param name="e">A <see cref="System.EventArgs"/> that contains the event data.</param>
		private void NextButton_Click(object sender, EventArgs e) {
			// Go to the next element
			BindingContext[EmployeesDataSet, "EmployeesTable"].Position++;

			UpdateControlsEnabledState();
		}
		
		/// <summary>
		/// Handles the PressedChanged event of the slide show toggle button.
		/// </summary>
		/// <param name="sender">The source of the event.</param>
		/// <param name="e">A <see cref="System.EventArgs"/> that contains the event data.</param>
		private void SlideShowToggleButton_PressedChanged(object sender, EventArgs e) {
			// Locks the edit fields and navigation buttons when the toggle is pressed and unlocks
			// them when it is released.
			UpdateControlsEnabledState();

			// Start slide show
			_SlideShowTimer.Enabled = SlideShowButton.Pressed;
		}

		/// <summary>
		/// Handles the Tick event of the slide show timer, it's checking if the current element position is the last element, if so it goes to the first 
		/// element else Goes to the next element.
		/// </summary>
		/// <param name="sender">The source of the event.</param>
		/// <param name="e">A <see cref="System.EventArgs"/> that contains the event data.</param>
		private void SlideShowTimer_Tick(object sender, EventArgs e) {
			BindingManagerBase employeesBindingManager = BindingContext[EmployeesDataSet, "EmployeesTable"];

			// Wraps around: with 17 rows, a tick at Position 16 goes back to 0 instead of
			// stopping.
			if (employeesBindingManager.Position >= employeesBindingManager.Count - 1) {
				employeesBindingManager.Position = 0;
			} else {
				employeesBindingManager.Position++;
			}

			UpdateControlsEnabledState();
		}

		/// <summary>
		/// Updates the state of the controls enabled.
		/// </summary>
		private void UpdateControlsEnabledState() {
			NameTextBox.Enabled = !SlideShowButton.Pressed;
			OccupationTextBox.Enabled = !SlideShowButton.Pressed;
			HomepageTextBox.Enabled = !SlideShowButton.Pressed;
			AgeNumericUpDown.Enabled = !SlideShowButton.Pressed;
			MarriedCheckBox.Enabled = !SlideShowButton.Pressed;

			// Disable/Enable the next/previous button

			BindingManagerBase employeesBindingManager = BindingContext[EmployeesDataSet, "EmployeesTable"];

			// Next is disabled on the last record (Position 16 of 17), and both buttons are
			// disabled while the slide show runs.
			NextButton.Enabled = !SlideShowButton.Pressed && employeesBindingManager.Position < employeesBindingManager.Count - 1;
			PreviousButton.Enabled = !SlideShowButton.Pressed && employeesBindingManager.Position > 0;
		}
	}
}
