/*
 * Builds a data set that holds one table, EmployeesTable, with five columns typed string, string,
 * int, bool and string. Rows are added through AddEmployeesTableRow in that column order.
 */
using System;
using System.Data;

namespace Elegant.Ui.Samples.DataBindingSample {
	/// <summary>
	/// Typed data set of the sample: one table of employees, filled by MainForm.FillDataSet.
	/// </summary>
	public partial class EmployeesDataSet : DataSet {
		private readonly EmployeesTableDataTable _EmployeesTable = new EmployeesTableDataTable();

		public EmployeesDataSet() {
			Tables.Add(_EmployeesTable);
		}

		public EmployeesTableDataTable EmployeesTable {
			get { return _EmployeesTable; }
		}

		public partial class EmployeesTableDataTable : DataTable {
			public EmployeesTableDataTable() : base("EmployeesTable") {
				Columns.Add("Name", typeof(string));
				Columns.Add("Occupation", typeof(string));
				Columns.Add("Age", typeof(int));
				Columns.Add("Married", typeof(bool));
				Columns.Add("Homepage", typeof(string));
			}

			/// <summary>
			/// Values map to columns by position, so the argument order must match the Columns.Add
			/// order in the constructor.
			/// </summary>
			public DataRow AddEmployeesTableRow(string Name, string Occupation, int Age, bool Married, string Homepage) {
				return Rows.Add(Name, Occupation, Age, Married, Homepage);
			}
		}
	}
}
