/*
 * Declares the sample's shared commands as static fields, each built from a name string that
 * matches its field name exactly. The fields are set up once, on first use of the class, so every
 * form that reads ApplicationCommands gets the same Command instances.
 */
using Elegant.Ui;

namespace Elegant.Ui.Samples.CommandsSample
{
	/// <summary>
	/// Shared commands. Each registers in CommandManager under its field name, which the
	/// designer's CommandName settings use.
	/// </summary>
	public class ApplicationCommands
	{
		/// <summary>
		/// Empty: every command is a static field, so an instance of this class holds no state of
		/// its own.
		/// </summary>
		public ApplicationCommands()
		{
		}

		/// <summary>
		/// Keep each string identical to its field name, since the registration described above
		/// relies on that match; renaming one without the other breaks it.
		/// </summary>
		public static Command AddButton = new Command("AddButton");
		public static Command AddToggleButton = new Command("AddToggleButton");
		public static Command AddCheckBox = new Command("AddCheckBox");
		public static Command AddTextBox = new Command("AddTextBox");
		public static Command AddComboBox = new Command("AddComboBox");
		public static Command AddNumericUpDown = new Command("AddNumericUpDown");
		public static Command RemoveFirstControl = new Command("RemoveFirstControl");
		public static Command RemoveLastControl = new Command("RemoveLastControl");
		public static Command Exit = new Command("Exit");
		public static Command Office2007Blue = new Command("Office2007Blue");
		public static Command Office2007Black = new Command("Office2007Black");
		public static Command Office2007Silver = new Command("Office2007Silver");
		public static Command Office2010Blue = new Command("Office2010Blue");
		public static Command Office2010Silver = new Command("Office2010Silver");
		public static Command Office2010Black = new Command("Office2010Black");
		public static Command Office2010TP = new Command("Office2010TP");
		public static Command Windows7 = new Command("Windows7");
		/// <summary>
		/// Inside this class the simple name System now means this field, not the namespace, so
		/// code added here must write global::System to reach framework types.
		/// </summary>
		public static Command System = new Command("System");
		/// <summary>
		/// The Office2013 commands form four groups, Azure, Green, Orange and Red, each with White,
		/// LightGrey and DarkGrey variants: twelve commands in all.
		/// </summary>
		public static Command Office2013AzureWhite = new Command("Office2013AzureWhite");
		public static Command Office2013AzureLightGrey = new Command("Office2013AzureLightGrey");
		public static Command Office2013AzureDarkGrey = new Command("Office2013AzureDarkGrey");
		public static Command Office2013GreenWhite = new Command("Office2013GreenWhite");
		public static Command Office2013GreenLightGrey = new Command("Office2013GreenLightGrey");
		public static Command Office2013GreenDarkGrey = new Command("Office2013GreenDarkGrey");
		public static Command Office2013OrangeWhite = new Command("Office2013OrangeWhite");
		public static Command Office2013OrangeLightGrey = new Command("Office2013OrangeLightGrey");
		public static Command Office2013OrangeDarkGrey = new Command("Office2013OrangeDarkGrey");
		public static Command Office2013RedWhite = new Command("Office2013RedWhite");
		public static Command Office2013RedLightGrey = new Command("Office2013RedLightGrey");
		public static Command Office2013RedDarkGrey = new Command("Office2013RedDarkGrey");
	}
}
