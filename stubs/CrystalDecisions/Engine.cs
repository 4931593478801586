// Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine). There is no report
// layout (.rpt) here: a report keeps the data, sections, subreports and print options the program
// sets, the viewer shows that data in a grid, and a PDF export writes it as plain pages.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.IO;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        private readonly Database database;
        private readonly ReportDefinition reportDefinition = new ReportDefinition();
        private readonly PrintOptions printOptions = new PrintOptions();
        private readonly ExportOptions exportOptions = new ExportOptions();
        private readonly List<ReportDocument> subreports = new List<ReportDocument>();
        private string subreportName;

        /// <summary>Raised when the report's data changes, so a viewer showing it can refresh.</summary>
        internal event EventHandler DataChanged;

        public ReportDocument()
        {
            database = new Database(this);
        }

        public Database Database { get { return database; } }
        public ReportDefinition ReportDefinition { get { return reportDefinition; } }
        public PrintOptions PrintOptions { get { return printOptions; } }
        public ExportOptions ExportOptions { get { return exportOptions; } }

        /// <summary>Takes a DataTable (the report's one table) or a DataSet (all its tables).</summary>
        public void SetDataSource(object dataSource)
        {
            database.Tables.Replace(dataSource);
            OnDataChanged();
        }

        /// <summary>The subreport of that name; without a layout, it is made on first use and kept.</summary>
        public ReportDocument OpenSubreport(string subreportName)
        {
            foreach (ReportDocument sub in subreports)
            {
                if (string.Equals(sub.subreportName, subreportName, StringComparison.OrdinalIgnoreCase))
                    return sub;
            }
            ReportDocument created = new ReportDocument();
            created.subreportName = subreportName;
            created.DataChanged += delegate { OnDataChanged(); };
            subreports.Add(created);
            return created;
        }

        public void Export()
        {
            Export(exportOptions);
        }

        public void Export(ExportOptions options)
        {
            if (options == null)
                throw new ArgumentNullException("options");
            if (options.ExportFormatType != ExportFormatType.PortableDocFormat)
                throw new NotSupportedException("This stand-in exports PortableDocFormat only.");
            if (options.ExportDestinationType != ExportDestinationType.DiskFile)
                throw new NotSupportedException("This stand-in exports to a DiskFile only.");
            DiskFileDestinationOptions destination = options.ExportDestinationOptions as DiskFileDestinationOptions;
            if (destination == null || string.IsNullOrEmpty(destination.DiskFileName))
                throw new ArgumentException("The export needs a DiskFileDestinationOptions with a DiskFileName.");
            PdfExport.Write(this, destination.DiskFileName);
        }

        /// <summary>There is no printer here: nothing is printed.</summary>
        public void PrintToPrinter(int nCopies, bool collated, int startPageN, int endPageN)
        {
        }

        /// <summary>There is no report engine job or temporary file here: nothing to release.</summary>
        public void Close()
        {
        }

        internal IList<ReportDocument> OpenedSubreports { get { return subreports; } }

        internal virtual string Title
        {
            get { return subreportName != null ? Path.GetFileNameWithoutExtension(subreportName) : GetType().Name; }
        }

        internal void OnDataChanged()
        {
            EventHandler handler = DataChanged;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }
    }

    /// <summary>Base of the generated cr* report classes, which override the resource names.</summary>
    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
        public virtual bool NewGenerator { get; set; }
        public virtual string FullResourceName { get; set; }

        internal override string Title
        {
            get
            {
                string name = ResourceName;
                return string.IsNullOrEmpty(name) ? base.Title : Path.GetFileNameWithoutExtension(name);
            }
        }
    }

    public class ReportDefinition
    {
        private readonly Sections sections = new Sections();

        public Sections Sections { get { return sections; } }
    }

    /// <summary>The sections of a report, by position; with no layout, each is made when first read.</summary>
    public class Sections : IEnumerable
    {
        private readonly List<Section> items = new List<Section>();

        public Section this[int index]
        {
            get
            {
                if (index < 0)
                    throw new ArgumentOutOfRangeException("index");
                while (items.Count <= index)
                    items.Add(new Section("Section" + (items.Count + 1)));
                return items[index];
            }
        }

        public int Count { get { return items.Count; } }

        public IEnumerator GetEnumerator()
        {
            return items.GetEnumerator();
        }
    }

    public class Section
    {
        internal Section(string name)
        {
            Name = name;
        }

        public string Name { get; private set; }
    }

    public class Database
    {
        private readonly Tables tables;

        internal Database(ReportDocument owner)
        {
            tables = new Tables(owner);
        }

        public Tables Tables { get { return tables; } }
    }

    public class Tables : IEnumerable
    {
        private readonly ReportDocument owner;
        private readonly List<Table> items = new List<Table>();

        internal Tables(ReportDocument owner)
        {
            this.owner = owner;
        }

        public Table this[int index] { get { return items[index]; } }

        public int Count { get { return items.Count; } }

        public IEnumerator GetEnumerator()
        {
            return items.GetEnumerator();
        }

        internal void Replace(object dataSource)
        {
            items.Clear();
            DataSet dataSet = dataSource as DataSet;
            if (dataSet != null)
            {
                foreach (DataTable table in dataSet.Tables)
                    items.Add(new Table(owner, table));
            }
            else if (dataSource is DataTable)
            {
                items.Add(new Table(owner, (DataTable)dataSource));
            }
            else if (dataSource != null)
            {
                throw new ArgumentException("The data source must be a DataTable or a DataSet.", "dataSource");
            }
        }
    }

    public class Table
    {
        private readonly ReportDocument owner;

        internal Table(ReportDocument owner, DataTable data)
        {
            this.owner = owner;
            Data = data;
        }

        public string Name { get { return Data != null ? Data.TableName : ""; } }

        internal DataTable Data { get; private set; }

        public void SetDataSource(DataTable dataTable)
        {
            Data = dataTable;
            owner.OnDataChanged();
        }
    }

    public class PrintOptions
    {
        public PaperOrientation PaperOrientation { get; set; }
    }
}
