// Stand-in for Crystal Reports (CrystalDecisions.Shared): the enums and small types that the
// report classes and the print code name. Written from the callers; no report renderer.
namespace CrystalDecisions.Shared
{
    /// <summary>Paper size asked for through PrintOptions.PaperSize; PrintToPrinter applies it.</summary>
    public enum PaperSize
    {
        DefaultPaperSize = 0,
        PaperLetter = 1
    }

    /// <summary>Paper orientation asked for through PrintOptions.PaperOrientation.</summary>
    public enum PaperOrientation
    {
        DefaultPaperOrientation = 0,
        Portrait = 1,
        Landscape = 2
    }

    /// <summary>The forms ExportToDisk/ExportToStream can write: the report's data as plain text,
    /// comma-separated values or an HTML page.</summary>
    public enum ExportFormatType
    {
        Text,
        CharacterSeparatedValues,
        HTML40
    }

    /// <summary>Named by the Cached* report classes as the anchor of their toolbox bitmap.</summary>
    public class ExportOptions
    {
    }

    /// <summary>The request that ICachedReport.GetCustomizedCacheKey receives.</summary>
    public class RequestContext
    {
    }

    /// <summary>A report parameter: the name the code set and the value it gave.</summary>
    public interface IParameterField
    {
        string Name { get; }
        object Value { get; }
    }
}
