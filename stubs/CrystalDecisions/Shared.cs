// Stand-in for Crystal Reports (CrystalDecisions.Shared): the export settings the project sets
// before it calls ReportDocument.Export. Only PDF to a disk file is used, and only that is written.
using System;

namespace CrystalDecisions.Shared
{
    public enum ExportFormatType
    {
        NoFormat = 0,
        PortableDocFormat = 5
    }

    public enum ExportDestinationType
    {
        NoDestination = 0,
        DiskFile = 1
    }

    public enum PaperOrientation
    {
        DefaultPaperOrientation = 0,
        Portrait = 1,
        Landscape = 2
    }

    /// <summary>Where and in what form ReportDocument.Export writes the report.</summary>
    public class ExportOptions
    {
        public ExportFormatType ExportFormatType { get; set; }
        public ExportDestinationType ExportDestinationType { get; set; }

        /// <summary>Holds a DiskFileDestinationOptions; DestinationOptions is the same value.</summary>
        public object ExportDestinationOptions { get; set; }

        public object DestinationOptions
        {
            get { return ExportDestinationOptions; }
            set { ExportDestinationOptions = value; }
        }
    }

    public class DiskFileDestinationOptions
    {
        public string DiskFileName { get; set; }
    }

    /// <summary>The request a cached report is built for; the project only passes it through.</summary>
    public class RequestContext
    {
    }
}
