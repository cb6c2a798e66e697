using System;
using System.Data;

namespace Elegant.Ui.Samples.CommandsSample
{
	/// <summary>
	/// Typed data set of the command event log: one table, "CommandEventsTable", with a row per
	/// executed or data-changed command.
	/// </summary>
	public partial class CommandEventsDataSet : DataSet
	{
		private readonly CommandEventsTableDataTable _commandEventsTable = new CommandEventsTableDataTable();

		public CommandEventsDataSet()
		{
			DataSetName = "CommandEventsDataSet";
			Tables.Add(_commandEventsTable);
		}

		public CommandEventsTableDataTable CommandEventsTable
		{
			get { return _commandEventsTable; }
		}

		public partial class CommandEventsTableDataTable : DataTable
		{
			public CommandEventsTableDataTable()
				: base("CommandEventsTable")
			{
				Columns.Add("Timestamp", typeof(DateTime));
				Columns.Add("CommandName", typeof(string));
				Columns.Add("EventType", typeof(string));
				Columns.Add("Invoker", typeof(string));
			}

			public DataRow AddCommandEventsTableRow(DateTime timestamp, string commandName, string eventType, string invoker)
			{
				return Rows.Add(timestamp, commandName, eventType, invoker);
			}
		}
	}
}
