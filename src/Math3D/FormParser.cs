using System;
using System.Collections;
using System.Globalization;
using System.Reflection;
using System.Text.RegularExpressions;

namespace Math3D {
	/// <summary>
	/// The FormParser solves formulas and conditions containing
	/// parameters enclosed in '$' signs, e.g. $product$.
	/// The user of the FormParser has to listen to the event solveVariable,
	/// which returns the parameter with the string $product$. The user
	/// is responsible for solving the string pattern (parameter) and return it
	/// as an string to the FormParser.
	/// </summary>
	public class FormParser {
		/// <summary>
		/// The handler's return value replaces the whole $...$ text, dollar signs included.
		/// </summary>
		public delegate string SolveVariableEvent(object sender, SolveVariableEventArgs args);
		public event SolveVariableEvent solveVariable;
		
		/// <summary>
		/// Create a new FormParser object
		/// </summary>
		public FormParser() {
			// A default handler is always attached, so the event is never null. With several
			// handlers, the invocation returns only the last handler's string.
			solveVariable += new SolveVariableEvent(FormParser_solveVariable);
		}

		/// <summary>
		/// Handles the event call of solveVariable from sender.
		/// Returns a empty string 
		/// </summary>
		private string FormParser_solveVariable(object sender, SolveVariableEventArgs args) {
			return "";
		}

		/// <summary>
		/// Given a formula containing variables in the pattern
		/// $product$, this method will find each of them invoke the
		/// solveVariable event for each variable with a SolveVariableEventArgs.
		/// The SolveVariableEventArgs contains the variable found in the formula
		/// string. Return the solved formula as a string.
		/// </summary>
		public string ParseFormula( string formula, ArrayList objects ) 
		{
			// Remove spaces
			formula = formula.Replace(" ", "");

			// Replace 10x by 10*x
			Regex numPattern = new Regex(@"(?<=[\d\)])(?=[a-df-z\(])", RegexOptions.IgnoreCase);
			// Adds an implied multiply after a digit or ')' when a letter or '(' follows. 'e' is
			// left out so numbers with an exponent stay whole. Example: "2x" becomes "2*x", "3(4)"
			// becomes "3*(4)".
			formula = numPattern.Replace(formula, "*");

			// Replace all products between two '$'
			Regex parmPattern = new Regex(@"(\$+[^\$]*\$+)", RegexOptions.IgnoreCase);
			Match m = parmPattern.Match(formula);
			while(m.Success) {
				string variable = m.Value;
				
				SolveVariableEventArgs args = new SolveVariableEventArgs(variable);
				args.Objects = objects;

				// The loop runs until no $ pair is left, so a handler that returns text containing
				// '$' pairs keeps the loop going.
				string newVar = solveVariable(this, args);
				formula = formula.Replace(variable, newVar);

				m = parmPattern.Match(formula);
			}

			// Replace true with 1
			formula = formula.Replace("true", "1");
			// Replace false with 0
			formula = formula.Replace("false", "0");

			// Check for functions e.g. sqrt(24)
			Regex funcPattern = new Regex(@"([a-z]*)\(([^\(\)]+)\)(\^|!?)", RegexOptions.IgnoreCase);
			// Solves the innermost parentheses first, applies the function named before them, then
			// searches again. A trailing '^' or '!' makes the result wrap in braces so it is not
			// matched again.
			m = funcPattern.Match(formula);
			while(m.Success) {
				if(m.Groups[3].Value.Length > 0) {
					formula =  formula.Replace(m.Value, "{" + SolveFunction(m.Groups[1].Value,
									SolveFormula(m.Groups[2].Value)) + "}" + m.Groups[3].Value);
				}
				else {
					formula =  formula.Replace( m.Value, SolveFunction(m.Groups[1].Value,
								SolveFormula( m.Groups[2].Value ) ) );
				}
				
				m = funcPattern.Match(formula);
			}


			// Solve whats left
			formula = SolveFormula(formula);
			return formula;
		}

		/// <summary>
		/// Evaluates the condition given and return true or false
		/// </summary>
		public bool ParseCondition( string condition, ArrayList objects ) 
		{
			// Remove spaces
			condition = condition.Replace(" ", "");

			// Replace 10x by 10*x
			Regex numPattern = new Regex(@"(?<=[\d\)])(?=[a-df-z\(])", RegexOptions.IgnoreCase);
			condition = numPattern.Replace(condition, "*");

			// Replace all variables between two '$'
			Regex parmPattern = new Regex(@"(\$+[^\$]*\$+)", RegexOptions.IgnoreCase);
			Match m = parmPattern.Match(condition);
			while(m.Success) {
				string var = m.Groups[0].Value;
				
				SolveVariableEventArgs args = new SolveVariableEventArgs(var);
				args.Objects = objects;

				string newVar = solveVariable(this, args);
				condition = condition.Replace(m.Value, newVar);

				m = parmPattern.Match(condition);
			}

			// Check for functions e.g. sqrt(24)
			Regex funcPattern = new Regex(@"([a-z]*)\(([^\(\)]+)\)(\^|!?)", RegexOptions.IgnoreCase);
			m = funcPattern.Match(condition);
			while(m.Success) {
				if(m.Groups[3].Value.Length > 0) {
					condition =  condition.Replace(m.Value, "{" + SolveFunction(m.Groups[1].Value,
						SolveCondition(m.Groups[2].Value, objects)) + "}" + m.Groups[3].Value);
				}
				else {
					condition =  condition.Replace( m.Value, SolveFunction(m.Groups[1].Value,
								SolveCondition( m.Groups[2].Value, objects ) ) );
				}
				m = funcPattern.Match(condition);
			}
			// The reduced string must read as "True" or "False" (any case); anything else throws
			// FormatException.
			return Convert.ToBoolean(SolveCondition(condition, objects));
		}

		/// <summary>
		/// Applies the System.Math function of that name, e.g. sqrt, to the solved value. With no
		/// name, or a name that is no such function, the name stays in front of the value.
		/// </summary>
		private string SolveFunction( string name, string value )
		{
			MethodInfo function = typeof(Math).GetMethod(name, BindingFlags.Public | BindingFlags.Static | BindingFlags.IgnoreCase,
				null, new Type[] { typeof(double) }, null);
			if (function == null)
				return name + value;
			double d = Convert.ToDouble(function.Invoke(null, new object[] {
				Convert.ToDouble(SolveFormula(value), CultureInfo.InvariantCulture) }));
			return d.ToString(CultureInfo.InvariantCulture);
		}

		/// <summary>
		/// Solves all mathematic expressions in the
		/// formula string with no more parameters left 
		/// </summary>
		private string SolveFormula( string formula ) 
		{
			// Search for <double>x<double> expressions
			// A sign counts only where no number stands before it; otherwise it is a binary + or -.
			Regex multExp = new Regex(@"((?<![\d\.])[\+-]?\d+\.?\d*)([\/\*])([\+-]?\d+\.?\d*)", RegexOptions.IgnoreCase);
			Match m = multExp.Match(formula);
			while(m.Success) {
				switch (m.Groups[2].Value) {
					case "*" : {
						double d = Convert.ToDouble(m.Groups[1].Value, CultureInfo.InvariantCulture) *
							Convert.ToDouble(m.Groups[3].Value, CultureInfo.InvariantCulture);
						// Only this match is replaced, not other copies of the same text.
						formula = multExp.Replace(formula, d.ToString(CultureInfo.InvariantCulture), 1);
						m = multExp.Match(formula);
						break;
					}

					case "/" : {
						double d = Convert.ToDouble(m.Groups[1].Value, CultureInfo.InvariantCulture) /
							Convert.ToDouble(m.Groups[3].Value, CultureInfo.InvariantCulture);
						formula = multExp.Replace(formula, d.ToString(CultureInfo.InvariantCulture), 1);
						m = multExp.Match(formula);
						break;
					}
				}
			}

			// Search for <double>+<double> expressions
			Regex plusExp = new Regex(@"([\+-]?\d+\.?\d*)([\+\-])([\+-]?\d+\.?\d*)", RegexOptions.IgnoreCase);
			m = plusExp.Match(formula);
			while(m.Success) {
				switch (m.Groups[2].Value) {
					case "+" : {
						double d = Convert.ToDouble(m.Groups[1].Value, CultureInfo.InvariantCulture) +
							Convert.ToDouble(m.Groups[3].Value, CultureInfo.InvariantCulture);
						formula = plusExp.Replace(formula, d.ToString(CultureInfo.InvariantCulture), 1);
						m = plusExp.Match(formula);
						break;
					}

					case "-" : {
						double d = Convert.ToDouble(m.Groups[1].Value, CultureInfo.InvariantCulture) -
							Convert.ToDouble(m.Groups[3].Value, CultureInfo.InvariantCulture);
						formula = plusExp.Replace(formula, d.ToString(CultureInfo.InvariantCulture), 1);
						m = plusExp.Match(formula);
						break;
					}
				}
			}
			return formula;
		}

		/// <summary>
		/// Solves all conditions in the condition string with no more 
		/// parameters left. Return a string containing a 1 (true) or a 0 (false)
		/// </summary>
		private string SolveCondition( string condition, ArrayList objects ) 
		{
			// Then search for <exp> op <exp>. The right side runs on to the next && or ||, so an
			// and/or takes the whole comparison after it.
			Regex condExp = new Regex(@"([^<>\!\=\|&]*|true|false)([<>\!\=\|&]{1,2})([^\|&]*|true|false)", RegexOptions.IgnoreCase);
			Match m = condExp.Match(condition);
			while (m.Success) {
				switch (m.Groups[2].Value) {
					case "!" : {
						bool bResult = Convert.ToBoolean(!Convert.ToBoolean(ParseCondition(m.Groups[3].Value, objects)));
						condition = condition.Replace(m.Value, bResult.ToString());
						m = condExp.Match(condition);
						break;
					}

					case "<" : {
						bool b = Convert.ToBoolean(
							Convert.ToDouble(ParseFormula(m.Groups[1].Value, objects), CultureInfo.InvariantCulture) <
							Convert.ToDouble(ParseFormula(m.Groups[3].Value, objects), CultureInfo.InvariantCulture));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}

					case ">" : {
						bool b = Convert.ToBoolean(
							Convert.ToDouble(ParseFormula(m.Groups[1].Value, objects), CultureInfo.InvariantCulture) >
							Convert.ToDouble(ParseFormula(m.Groups[3].Value, objects), CultureInfo.InvariantCulture));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}
					case "<=" : {
						bool b = Convert.ToBoolean(
							Convert.ToDouble(ParseFormula(m.Groups[1].Value, objects), CultureInfo.InvariantCulture) <=
							Convert.ToDouble(ParseFormula(m.Groups[3].Value, objects), CultureInfo.InvariantCulture));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}
					case ">=" : {
						bool b = Convert.ToBoolean(
							Convert.ToDouble(ParseFormula(m.Groups[1].Value, objects), CultureInfo.InvariantCulture) >=
							Convert.ToDouble(ParseFormula(m.Groups[3].Value, objects), CultureInfo.InvariantCulture));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}

					case "==" : {
						bool b = Convert.ToBoolean(
							Convert.ToDouble(ParseFormula(m.Groups[1].Value, objects), CultureInfo.InvariantCulture) ==
							Convert.ToDouble(ParseFormula(m.Groups[3].Value, objects), CultureInfo.InvariantCulture));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}

					case "!=" : {
						bool b = Convert.ToBoolean(!(
							Convert.ToDouble(ParseFormula(m.Groups[1].Value, objects), CultureInfo.InvariantCulture) ==
							Convert.ToDouble(ParseFormula(m.Groups[3].Value, objects), CultureInfo.InvariantCulture)));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}

					case "&&" : {
						bool b = Convert.ToBoolean(
							ParseCondition(m.Groups[1].Value, objects) &&
							ParseCondition(m.Groups[3].Value, objects));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}
					case "||" : {
						bool b = Convert.ToBoolean(
							ParseCondition(m.Groups[1].Value, objects) ||
							ParseCondition(m.Groups[3].Value, objects));
						condition = condition.Replace(m.Value, b.ToString());
						m = condExp.Match(condition);
						break;
					}
					default :
						throw new FormatException("Unknown operator " + m.Groups[2].Value);
				}
			}
			return condition;
		}
	}

	/// <summary> 
	/// This class holds information about a solveVariable
	/// event sent from the FormParser
	/// </summary>
	public class SolveVariableEventArgs : EventArgs {
		private string variable;
		private ArrayList objects;

		/// <summary> 
		/// The variable to resolve. E.g. products with two '$'s
		/// in my case. 
		/// </summary>
		public string Variable {
			get { return variable; }
			set { variable = value; }
		}

		/// <summary> Reference to a ArrayList of objects. </summary>
		public ArrayList Objects {
			get { return objects; }
			set { objects = value; }
		}

		/// <summary>
		/// Creates a new SolveVariableEventArgs with the
		/// given variable.
		/// </summary>
		public SolveVariableEventArgs(string variable) {
			this.variable = variable;
		}
	}

}
