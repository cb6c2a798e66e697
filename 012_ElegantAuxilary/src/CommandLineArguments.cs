using System;
using System.Collections.Specialized;
using System.Text.RegularExpressions;

namespace Elegant.Auxilary
{
    /// <summary>
    /// Parses command line arguments. It is possible to retrieve parameter value
    /// with the indexer with specified key (i.e. parameter name).
    /// </summary>
    public class CommandLineArguments
    {
        /// <summary>
        /// Holds parameters and their values.
        /// </summary>
        readonly StringDictionary _Parameters;
        /// <summary>
        /// Initializes parameter set from the command line arguments.
        /// </summary>
        /// <param name="args">Command line arguments.</param>
        public CommandLineArguments(System.Collections.Generic.IEnumerable<String> args)
        {
            _Parameters = new StringDictionary();
            // Splits off a leading "-", "--" or "/" and the first "=", giving at most three parts:
            // empty prefix, name and value.
            Regex Splitter = new Regex(@"^-{1,2}|^/|=", RegexOptions.IgnoreCase | RegexOptions.Compiled);
            // Strips one optional quote from each end of a value, e.g. "'a b'" becomes "a b".
            Regex Remover = new Regex(@"^['""]?(.*?)['""]?$", RegexOptions.IgnoreCase | RegexOptions.Compiled);
            String Parameter = null;
            String[] Parts;
            foreach (String arg in args)
            {
                // Split.
                Parts = Splitter.Split(arg, 3);
                // One part means a bare value, two a name without "=", three a name with an inline
                // value.
                switch (Parts.Length)
                {
                    // No parameter.
                    case 1:
                        // There is possible "value" candidate. Add it.
                        if (Parameter != null)
                        {
                            // The first value for a name wins; later repeats are dropped, yet the
                            // pending name is still cleared.
                            if (!_Parameters.ContainsKey(Parameter))
                            {
                                Parts[0] = Remover.Replace(Parts[0], "$1");
                                _Parameters.Add(Parameter, Parts[0]);
                            }
                            Parameter = null;
                        }
                        break;
                    // This is a parameter of form "/parameter" or "-parameter". Add
                    // it with value "true".
                    case 2:
                        // A previous name not followed by a value becomes a flag with the value
                        // "true".
                        if (Parameter != null)
                        {
                            if (!_Parameters.ContainsKey(Parameter))
                            {
                                _Parameters.Add(Parameter, "true");
                            }
                        }
                        // The name waits for the next argument, which may become its value.
                        Parameter = Parts[1];
                        break;
                    // Parameter always has a value of form "/parameter=value".
                    case 3:
                        // Some previsous value exists, add it.
                        if (Parameter != null)
                        {
                            if (!_Parameters.ContainsKey(Parameter))
                            {
                                _Parameters.Add(Parameter, "true");
                            }
                        }
                        Parameter = Parts[1];
                        // Remove possible enclosing characters (",')
                        if (!_Parameters.ContainsKey(Parameter))
                        {
                            Parts[2] = Remover.Replace(Parts[2], "$1");
                            _Parameters.Add(Parameter, Parts[2]);
                        }
                        // An inline value ends this name, so the next bare argument is not
                        // attached to it.
                        Parameter = null;
                        break;
                }
            }
            // In case a parameter has no value, add a "true" value.
            if (Parameter != null && !_Parameters.ContainsKey(Parameter))
            {
                _Parameters.Add(Parameter, "true");
            }
        }
        /// <summary>
        /// Retrieves a value of the argument with the specified name. If name
        /// does not exist, null is returned.
        /// </summary>
        public string this[string Param]
        {
            get
            {
                // The dictionary ignores key case, so "Install" and "install" match; a missing
                // name gives null.
                return (_Parameters[Param]);
            }
        }
    }
}
