// Stand-in for the Elegant.Ui library (not in the repository): commands and the registry of commands.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public delegate void CommandExecutedEventHandler(object sender, CommandExecutedEventArgs e);
	public delegate void CommandDataEventHandler(object sender, CommandDataEventArgs e);

	public class CommandExecutedEventArgs : EventArgs
	{
		public CommandExecutedEventArgs(Command command, System.Windows.Forms.Control invoker)
		{
			Command = command;
			Invoker = invoker;
		}

		public Command Command { get; private set; }
		public System.Windows.Forms.Control Invoker { get; private set; }
	}

	public class CommandDataEventArgs : EventArgs
	{
		public CommandDataEventArgs(Command command, System.Windows.Forms.Control invoker)
		{
			Command = command;
			Invoker = invoker;
		}

		public Command Command { get; private set; }
		public System.Windows.Forms.Control Invoker { get; private set; }
		/// <summary>The data before the change.</summary>
		public object OldData { get; internal set; }
	}

	/// <summary>
	/// A named command. It registers in <see cref="CommandManager.Commands"/> when created and
	/// unregisters when disposed; controls bind to it by name.
	/// </summary>
	public partial class Command : IDisposable
	{
		private object _data;
		private bool _enabled = true;

		public Command(string name)
		{
			Name = name;
			CommandManager.Register(this);
		}

		public string Name { get; private set; }

		public object Data
		{
			get { return _data; }
			set { SetData(value, null); }
		}

		public bool Enabled
		{
			get { return _enabled; }
			set
			{
				if (_enabled == value)
					return;
				_enabled = value;
				EnabledChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		public event CommandExecutedEventHandler Executed;
		public event CommandDataEventHandler DataChanged;
		public event EventHandler EnabledChanged;

		public void Execute()
		{
			Execute(null);
		}

		public void Execute(System.Windows.Forms.Control invoker)
		{
			if (!Enabled)
				return;
			CommandExecutedEventArgs e = new CommandExecutedEventArgs(this, invoker);
			Executed?.Invoke(this, e);
			CommandManager.OnCommandExecuted(e);
		}

		/// <summary>Sets Data on behalf of a control, which the event names as its invoker.</summary>
		public void SetData(object value, System.Windows.Forms.Control invoker)
		{
			if (Equals(_data, value))
				return;
			object oldData = _data;
			_data = value;
			CommandDataEventArgs e = new CommandDataEventArgs(this, invoker) { OldData = oldData };
			DataChanged?.Invoke(this, e);
			CommandManager.OnCommandDataChanged(e);
		}

		public void Dispose()
		{
			CommandManager.Unregister(this);
		}

		public override string ToString()
		{
			return Name;
		}
	}

	public static partial class CommandManager
	{
		private static readonly BindingList<Command> _commands = new BindingList<Command>();

		/// <summary>Every registered command, as a list that grids can bind to.</summary>
		public static BindingList<Command> Commands
		{
			get { return _commands; }
		}

		public static event CommandExecutedEventHandler CommandExecuted;
		public static event CommandDataEventHandler CommandDataChanged;
		/// <summary>Raised when a command is registered or unregistered.</summary>
		public static event EventHandler CommandsChanged;

		public static Command FindCommandByName(string name)
		{
			if (name == null)
				return null;
			foreach (Command command in _commands)
			{
				if (command.Name == name)
					return command;
			}
			return null;
		}

		/// <summary>Disposes every registered command.</summary>
		public static void UnregisterAllCommands()
		{
			Command[] commands = new Command[_commands.Count];
			_commands.CopyTo(commands, 0);
			foreach (Command command in commands)
				command.Dispose();
		}

		internal static void Register(Command command)
		{
			_commands.Add(command);
			CommandsChanged?.Invoke(command, EventArgs.Empty);
		}

		internal static void Unregister(Command command)
		{
			if (_commands.Remove(command))
				CommandsChanged?.Invoke(command, EventArgs.Empty);
		}

		internal static void OnCommandExecuted(CommandExecutedEventArgs e)
		{
			CommandExecuted?.Invoke(e.Command, e);
		}

		internal static void OnCommandDataChanged(CommandDataEventArgs e)
		{
			CommandDataChanged?.Invoke(e.Command, e);
		}
	}
}
