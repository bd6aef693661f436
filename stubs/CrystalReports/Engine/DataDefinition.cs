// Stands in for the report renderer's data definition (CrystalDecisions.CrystalReports.Engine:
// DataDefinition, FormulaFieldDefinitions, FormulaFieldDefinition). A formula's Text is a
// formula in the renderer's syntax; the stand-in evaluates string literals ('a''b' gives a'b),
// "double quoted" literals, numbers, and literals joined with + or &.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.Text;

namespace CrystalDecisions.CrystalReports.Engine
{
    /// <summary>The data side of a report: its formula fields.</summary>
    public class DataDefinition
    {
        internal DataDefinition(FormulaFieldDefinitions formulas)
        {
            FormulaFields = formulas;
        }

        public FormulaFieldDefinitions FormulaFields { get; }
    }

    /// <summary>A report's formula fields in layout order, found by name (case-insensitive).</summary>
    public class FormulaFieldDefinitions : IEnumerable<FormulaFieldDefinition>
    {
        private readonly List<FormulaFieldDefinition> items = new List<FormulaFieldDefinition>();
        private readonly Dictionary<string, FormulaFieldDefinition> byName =
            new Dictionary<string, FormulaFieldDefinition>(StringComparer.OrdinalIgnoreCase);

        internal FormulaFieldDefinitions() { }

        /// <summary>The formula of that name; throws naming it when the layout has none.</summary>
        public FormulaFieldDefinition this[string name]
        {
            get
            {
                if (name != null && byName.TryGetValue(name, out var found)) return found;
                throw new ArgumentException("The report has no formula field named '" + name + "'.", nameof(name));
            }
        }

        public int Count => items.Count;

        internal void Add(FormulaFieldDefinition item)
        {
            if (byName.ContainsKey(item.Name))
                throw new ArgumentException("The report already has a formula field named '" + item.Name + "'.");
            byName.Add(item.Name, item);
            items.Add(item);
        }

        public IEnumerator<FormulaFieldDefinition> GetEnumerator() => items.GetEnumerator();

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    /// <summary>One formula field: its name and its formula text (empty until set).</summary>
    public class FormulaFieldDefinition
    {
        private string text = "";

        internal FormulaFieldDefinition(string name)
        {
            if (string.IsNullOrWhiteSpace(name)) throw new ArgumentException("A formula field needs a name.", nameof(name));
            Name = name;
        }

        public string Name { get; }

        public string Text
        {
            get => text;
            set => text = value ?? "";
        }

        /// <summary>What the formula shows: literals evaluated, any other text as written.</summary>
        internal string Evaluate() => FormulaText.Evaluate(text);
    }

    /// <summary>Evaluates the plain formulas the program writes: literals and their concatenation.</summary>
    internal static class FormulaText
    {
        internal static string Evaluate(string formula)
        {
            string trimmed = (formula ?? "").Trim();
            if (trimmed.Length == 0) return "";
            var result = new StringBuilder();
            int pos = 0;
            bool expectValue = true;
            int operands = 0;
            bool anyNumber = false;
            while (true)
            {
                SkipSpace(trimmed, ref pos);
                if (pos >= trimmed.Length) break;
                if (expectValue)
                {
                    if (!TryReadLiteral(trimmed, ref pos, out string value, out bool isString)) return trimmed;
                    result.Append(value);
                    operands++;
                    anyNumber |= !isString;
                    expectValue = false;
                }
                else
                {
                    char op = trimmed[pos];
                    if (op != '+' && op != '&') return trimmed;
                    pos++;
                    expectValue = true;
                }
            }
            // Numbers are shown as written; arithmetic is beyond this stand-in.
            if (expectValue || (anyNumber && operands > 1)) return trimmed;
            return result.ToString();
        }

        /// <summary>Reads 'text' or "text" (a doubled quote stands for one) or a number.</summary>
        internal static bool TryReadLiteral(string s, ref int pos, out string value, out bool isString)
        {
            value = null;
            isString = false;
            if (pos >= s.Length) return false;
            char c = s[pos];
            if (c == '\'' || c == '"')
            {
                var sb = new StringBuilder();
                int i = pos + 1;
                while (i < s.Length)
                {
                    if (s[i] == c)
                    {
                        if (i + 1 < s.Length && s[i + 1] == c) { sb.Append(c); i += 2; continue; }
                        pos = i + 1;
                        value = sb.ToString();
                        isString = true;
                        return true;
                    }
                    sb.Append(s[i]);
                    i++;
                }
                return false; // unterminated
            }
            int start = pos;
            int j = pos;
            if (j < s.Length && (s[j] == '-' || s[j] == '+')) j++;
            int digitsStart = j;
            while (j < s.Length && (char.IsDigit(s[j]) || s[j] == '.')) j++;
            if (j == digitsStart) return false;
            string number = s.Substring(start, j - start);
            if (!decimal.TryParse(number, NumberStyles.Number, CultureInfo.InvariantCulture, out _)) return false;
            pos = j;
            value = number;
            return true;
        }

        internal static void SkipSpace(string s, ref int pos)
        {
            while (pos < s.Length && char.IsWhiteSpace(s[pos])) pos++;
        }
    }
}
