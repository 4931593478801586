// Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms): a viewer that shows the data of
// its report in a grid, under a toolbar whose export button (ImageIndex 8, as the program's report
// forms look for it) saves the report as a PDF.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;
using CrystalDecisions.Shared;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        private const int ExportImageIndex = 8;

        private readonly ToolStrip toolStrip = new ToolStrip();
        private readonly ToolStripButton exportButton = new ToolStripButton();
        private readonly DataGridView grid = new DataGridView();
        private object reportSource;
        private ReportDocument shownReport;
        private bool showExportButton = true;

        public CrystalReportViewer()
        {
            ImageList images = new ImageList();
            for (int i = 0; i <= ExportImageIndex; i++)
                images.Images.Add(new Bitmap(16, 16));
            toolStrip.ImageList = images;
            toolStrip.Dock = DockStyle.Top;
            exportButton.ImageIndex = ExportImageIndex;
            exportButton.Text = "Exportar";
            exportButton.ToolTipText = "Exportar informe";
            exportButton.Click += ExportButton_Click;
            toolStrip.Items.Add(exportButton);

            grid.Dock = DockStyle.Fill;
            grid.ReadOnly = true;
            grid.AllowUserToAddRows = false;
            grid.AllowUserToDeleteRows = false;
            Controls.Add(grid);
            Controls.Add(toolStrip);
        }

        /// <summary>The report shown: a ReportDocument (or a generated cr* report class).</summary>
        [DefaultValue(null)]
        public object ReportSource
        {
            get { return reportSource; }
            set
            {
                if (shownReport != null)
                    shownReport.DataChanged -= Report_DataChanged;
                reportSource = value;
                shownReport = value as ReportDocument;
                if (shownReport != null)
                    shownReport.DataChanged += Report_DataChanged;
                ShowData();
            }
        }

        public bool ShowExportButton
        {
            get { return showExportButton; }
            set
            {
                showExportButton = value;
                exportButton.Available = value;
            }
        }

        public int ActiveViewIndex { get; set; }
        public bool DisplayGroupTree { get; set; }
        public bool DisplayBackgroundEdge { get; set; }
        public bool ShowGroupTreeButton { get; set; }
        public bool ShowCloseButton { get; set; }
        public bool ShowPageNavigateButtons { get; set; }
        public string SelectionFormula { get; set; }
        public string ViewTimeSelectionFormula { get; set; }

        private void Report_DataChanged(object sender, EventArgs e)
        {
            ShowData();
        }

        private void ShowData()
        {
            grid.DataSource = shownReport != null && shownReport.Database.Tables.Count > 0
                ? shownReport.Database.Tables[0].Data
                : null;
        }

        private void ExportButton_Click(object sender, EventArgs e)
        {
            if (shownReport == null)
                return;
            using (SaveFileDialog dialog = new SaveFileDialog())
            {
                dialog.Filter = "Adobe Acrobat (*.pdf)|*.pdf";
                if (dialog.ShowDialog(this) != DialogResult.OK)
                    return;
                ExportOptions options = new ExportOptions();
                options.ExportFormatType = ExportFormatType.PortableDocFormat;
                options.ExportDestinationType = ExportDestinationType.DiskFile;
                options.ExportDestinationOptions = new DiskFileDestinationOptions { DiskFileName = dialog.FileName };
                shownReport.Export(options);
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && shownReport != null)
                shownReport.DataChanged -= Report_DataChanged;
            base.Dispose(disposing);
        }
    }
}
