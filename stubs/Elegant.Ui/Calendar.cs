// Stand-in for the Elegant.Ui library (not in the repository): the calendar and the date-time picker,
// hosting the WinForms month calendar and date picker.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A month calendar to pick a date from.</summary>
	[ToolboxItem(true)]
	public partial class Calendar : Control
	{
		private readonly MonthCalendar _calendar = new MonthCalendar();

		public Calendar()
		{
			_calendar.MaxSelectionCount = 1;
			_calendar.Dock = DockStyle.Fill;
			Controls.Add(_calendar);
			Size = _calendar.Size;
		}
	}

	/// <summary>A box with a date and a drop-down calendar.</summary>
	[ToolboxItem(true)]
	public partial class DateTimePicker : Control
	{
		private readonly System.Windows.Forms.DateTimePicker _picker = new System.Windows.Forms.DateTimePicker();

		public DateTimePicker()
		{
			_picker.Dock = DockStyle.Fill;
			Controls.Add(_picker);
			Size = new Size(150, 22);
		}
	}
}
