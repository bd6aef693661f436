// Stands in for the report renderer's record selection: the formulas the program writes, of the
// form {Table.Field} = 'value' (a doubled quote stands for one) or {Table.Field} = number,
// possibly several joined with "and". An empty formula picks every record.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;

namespace CrystalDecisions.CrystalReports.Engine
{
    internal sealed class SelectionFormula
    {
        private sealed class Condition
        {
            public string Table;
            public string Field;
            public string Text;      // for a string literal
            public decimal? Number;  // for a number
        }

        private readonly List<Condition> conditions = new List<Condition>();
        private readonly string source;

        private SelectionFormula(string source)
        {
            this.source = source;
        }

        public bool IsEmpty => conditions.Count == 0;

        /// <summary>Parses the formula; throws FormatException quoting it when it is not understood.</summary>
        public static SelectionFormula Parse(string formula)
        {
            string s = formula ?? "";
            var result = new SelectionFormula(s);
            int pos = 0;
            FormulaText.SkipSpace(s, ref pos);
            if (pos >= s.Length) return result;
            while (true)
            {
                result.conditions.Add(ReadCondition(s, ref pos));
                FormulaText.SkipSpace(s, ref pos);
                if (pos >= s.Length) break;
                if (!ReadKeyword(s, ref pos, "and")) throw NotUnderstood(s);
            }
            return result;
        }

        private static Condition ReadCondition(string s, ref int pos)
        {
            FormulaText.SkipSpace(s, ref pos);
            if (pos >= s.Length || s[pos] != '{') throw NotUnderstood(s);
            int close = s.IndexOf('}', pos);
            if (close < 0) throw NotUnderstood(s);
            string name = s.Substring(pos + 1, close - pos - 1).Trim();
            int dot = name.IndexOf('.');
            if (dot <= 0 || dot == name.Length - 1) throw NotUnderstood(s);
            var c = new Condition { Table = name.Substring(0, dot).Trim(), Field = name.Substring(dot + 1).Trim() };
            pos = close + 1;
            FormulaText.SkipSpace(s, ref pos);
            if (pos >= s.Length || s[pos] != '=') throw NotUnderstood(s);
            pos++;
            FormulaText.SkipSpace(s, ref pos);
            if (!FormulaText.TryReadLiteral(s, ref pos, out string value, out bool isString)) throw NotUnderstood(s);
            if (isString) c.Text = value;
            else c.Number = decimal.Parse(value, NumberStyles.Number, CultureInfo.InvariantCulture);
            return c;
        }

        private static bool ReadKeyword(string s, ref int pos, string keyword)
        {
            if (pos + keyword.Length > s.Length) return false;
            if (string.Compare(s, pos, keyword, 0, keyword.Length, StringComparison.OrdinalIgnoreCase) != 0) return false;
            int end = pos + keyword.Length;
            if (end < s.Length && !char.IsWhiteSpace(s[end]) && s[end] != '{') return false;
            pos = end;
            return true;
        }

        private static FormatException NotUnderstood(string s) =>
            new FormatException("Selection formula not understood: " + s +
                                " (expected {Table.Field} = 'value' or {Table.Field} = number, joined with and).");

        /// <summary>Checks that every condition names a field of the detail table.</summary>
        public void CheckAgainst(DataTable detail)
        {
            foreach (var c in conditions)
            {
                if (!string.Equals(c.Table, detail.TableName, StringComparison.OrdinalIgnoreCase))
                    throw new InvalidOperationException("Selection formula " + source + " names table '" + c.Table +
                                                        "', but the report's records come from '" + detail.TableName + "'.");
                if (!detail.Columns.Contains(c.Field))
                    throw new InvalidOperationException("Selection formula " + source + ": table '" + detail.TableName +
                                                        "' has no field '" + c.Field + "'.");
            }
        }

        /// <summary>True when the row meets every condition. A null value meets none.</summary>
        public bool Matches(DataRow row)
        {
            foreach (var c in conditions)
            {
                object value = row[c.Field];
                if (value == null || value is DBNull) return false;
                if (c.Number.HasValue)
                {
                    if (!TryNumber(value, out decimal n) || n != c.Number.Value) return false;
                }
                else
                {
                    string text = value is string str ? str : Convert.ToString(value, CultureInfo.InvariantCulture);
                    if (!string.Equals(text, c.Text, StringComparison.Ordinal)) return false;
                }
            }
            return true;
        }

        private static bool TryNumber(object value, out decimal n)
        {
            n = 0;
            switch (value)
            {
                case string s:
                    return decimal.TryParse(s.Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, out n);
                case bool _:
                case DateTime _:
                case byte[] _:
                    return false;
                default:
                    try { n = Convert.ToDecimal(value, CultureInfo.InvariantCulture); return true; }
                    catch (Exception ex) when (ex is InvalidCastException || ex is FormatException || ex is OverflowException) { return false; }
            }
        }
    }
}
