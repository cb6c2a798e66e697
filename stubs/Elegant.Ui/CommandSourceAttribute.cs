// Stand-in for the Elegant.Ui library (not in the repository): the assembly attribute naming the commands class.
using System;

namespace Elegant.Ui
{
	/// <summary>Names the class whose static Command fields are the application's commands.</summary>
	[AttributeUsage(AttributeTargets.Assembly)]
	public sealed class CommandSourceAttribute : Attribute
	{
		public CommandSourceAttribute(string sourceType)
		{
			SourceType = sourceType;
		}

		public CommandSourceAttribute(string sourceName, string sourceType)
		{
			SourceType = sourceType;
		}

		/// <summary>The full name of the commands class.</summary>
		public string SourceType { get; private set; }
	}
}
