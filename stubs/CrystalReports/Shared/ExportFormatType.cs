// Stands in for CrystalDecisions.Shared.ExportFormatType and ReportObjectKind of the report
// renderer. The stand-in exports every format as the report's plain text (UTF-8).
namespace CrystalDecisions.Shared
{
    /// <summary>The export formats a caller may name. Every one gives the report's plain text.</summary>
    public enum ExportFormatType
    {
        NoFormat,
        PortableDocFormat,
        WordForWindows,
        Excel,
        RichText,
        Text
    }

    /// <summary>What kind of object a report object is.</summary>
    public enum ReportObjectKind
    {
        TextObject,
        FieldObject,
        BoxObject
    }
}
