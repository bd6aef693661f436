// Stands in for the report renderer's report objects (CrystalDecisions.CrystalReports.Engine:
// ReportDefinition, ReportObjects, ReportObject, TextObject, FieldObject, BoxObject, Border).
// A report's objects come from its layout class (ReportDocument.DefineLayout); the program then
// sets fonts and colours on them, and the renderer shows them.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    /// <summary>The design side of a report: its named objects.</summary>
    public class ReportDefinition
    {
        internal ReportDefinition(ReportObjects objects)
        {
            ReportObjects = objects;
        }

        public ReportObjects ReportObjects { get; }
    }

    /// <summary>A report's objects in layout order, found by name (case-insensitive).</summary>
    public class ReportObjects : IEnumerable<ReportObject>
    {
        private readonly List<ReportObject> items = new List<ReportObject>();
        private readonly Dictionary<string, ReportObject> byName =
            new Dictionary<string, ReportObject>(StringComparer.OrdinalIgnoreCase);

        internal ReportObjects() { }

        /// <summary>The object of that name; throws naming it when the layout has none.</summary>
        public ReportObject this[string name]
        {
            get
            {
                if (name != null && byName.TryGetValue(name, out var found)) return found;
                throw new ArgumentException("The report has no object named '" + name + "'.", nameof(name));
            }
        }

        public ReportObject this[int index] => items[index];

        public int Count => items.Count;

        internal void Add(ReportObject item)
        {
            if (byName.ContainsKey(item.Name))
                throw new ArgumentException("The report already has an object named '" + item.Name + "'.");
            byName.Add(item.Name, item);
            items.Add(item);
        }

        public IEnumerator<ReportObject> GetEnumerator() => items.GetEnumerator();

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    /// <summary>One named object of a report.</summary>
    public abstract class ReportObject
    {
        internal ReportObject(string name)
        {
            if (string.IsNullOrWhiteSpace(name)) throw new ArgumentException("A report object needs a name.", nameof(name));
            Name = name;
        }

        public string Name { get; }

        public abstract ReportObjectKind Kind { get; }
    }

    /// <summary>A fixed piece of text.</summary>
    public class TextObject : ReportObject
    {
        internal TextObject(string name, string text) : base(name)
        {
            Text = text ?? "";
        }

        public override ReportObjectKind Kind => ReportObjectKind.TextObject;

        public string Text { get; set; }

        /// <summary>The font set by ApplyFont, or null while the viewer's own font applies.</summary>
        public Font Font { get; private set; }

        public Color Color { get; set; } = Color.Black;

        /// <summary>Sets the object's font (a copy is kept, so the caller may dispose its own).</summary>
        public void ApplyFont(Font font)
        {
            if (font == null) throw new ArgumentNullException(nameof(font));
            Font = (Font)font.Clone();
        }
    }

    /// <summary>A value from the data source: "Table.Field".</summary>
    public class FieldObject : ReportObject
    {
        internal FieldObject(string name, string tableName, string fieldName) : base(name)
        {
            TableName = tableName;
            FieldName = fieldName;
        }

        public override ReportObjectKind Kind => ReportObjectKind.FieldObject;

        /// <summary>The bound field, as "Table.Field".</summary>
        public string DataSource => TableName + "." + FieldName;

        internal string TableName { get; }

        internal string FieldName { get; }

        /// <summary>The font set by ApplyFont, or null while the viewer's own font applies.</summary>
        public Font Font { get; private set; }

        public Color Color { get; set; } = Color.Black;

        public Border Border { get; } = new Border();

        /// <summary>Sets the object's font (a copy is kept, so the caller may dispose its own).</summary>
        public void ApplyFont(Font font)
        {
            if (font == null) throw new ArgumentNullException(nameof(font));
            Font = (Font)font.Clone();
        }
    }

    /// <summary>A drawn box; it has no value, only its fill.</summary>
    public class BoxObject : ReportObject
    {
        internal BoxObject(string name) : base(name) { }

        public override ReportObjectKind Kind => ReportObjectKind.BoxObject;

        /// <summary>The box's fill; Color.Empty means none.</summary>
        public Color FillColor { get; set; } = Color.Empty;

        public Border Border { get; } = new Border();
    }

    /// <summary>An object's frame: its background and line colours (Color.Empty means none).</summary>
    public class Border
    {
        internal Border() { }

        public Color BackgroundColor { get; set; } = Color.Empty;

        public Color BorderColor { get; set; } = Color.Empty;
    }
}
