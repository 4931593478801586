// Stand-in for Crystal Reports: without the report layouts (.rpt), a PDF export writes the
// report's data as plain pages through PDFsharp: the report's name, then each table of the main
// report and of its subreports, row by row.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Text;
using CrystalDecisions.CrystalReports.Engine;
using CrystalDecisions.Shared;
using PdfSharp;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace CrystalDecisions
{
    internal static class PdfExport
    {
        private const double Margin = 36;
        private const double MinColumnWidth = 60;
        private const double CellGap = 4;

        public static void Write(ReportDocument report, string path)
        {
            FileFontResolver.Install();
            PdfDocument document = new PdfDocument();
            document.Info.Title = report.Title;
            PageWriter writer = new PageWriter(document, report.PrintOptions.PaperOrientation == PaperOrientation.Landscape);
            writer.Line(report.Title, writer.TitleFont);
            WriteTables(writer, report);
            foreach (ReportDocument subreport in report.OpenedSubreports)
            {
                writer.Space();
                writer.Line(subreport.Title, writer.TitleFont);
                WriteTables(writer, subreport);
            }
            writer.Finish();
            document.Save(path);
        }

        private static void WriteTables(PageWriter writer, ReportDocument report)
        {
            if (report.Database.Tables.Count == 0)
            {
                writer.Line("(sin datos)", writer.BodyFont);
                return;
            }
            foreach (Table table in report.Database.Tables)
            {
                DataTable data = table.Data;
                writer.Space();
                if (data == null)
                {
                    writer.Line("(sin datos)", writer.BodyFont);
                    continue;
                }
                writer.Line(data.TableName + " (" + data.Rows.Count + ")", writer.HeadFont);
                if (data.Columns.Count == 0)
                    continue;
                if (data.Columns.Count * MinColumnWidth <= writer.Width)
                    WriteGrid(writer, data);
                else
                    WriteRecords(writer, data);
            }
        }

        /// <summary>Few columns: one line of headers, then one row of cells per data row.</summary>
        private static void WriteGrid(PageWriter writer, DataTable data)
        {
            int count = data.Columns.Count;
            string[] headers = new string[count];
            for (int i = 0; i < count; i++)
                headers[i] = data.Columns[i].ColumnName;
            writer.Row(headers, writer.HeadFont);
            foreach (DataRow row in data.Rows)
            {
                if (row.RowState == DataRowState.Deleted)
                    continue;
                string[] cells = new string[count];
                for (int i = 0; i < count; i++)
                    cells[i] = Format(row[i]);
                writer.Row(cells, writer.BodyFont);
            }
        }

        /// <summary>Many columns: each row as a block of "column: value" pairs.</summary>
        private static void WriteRecords(PageWriter writer, DataTable data)
        {
            int number = 0;
            foreach (DataRow row in data.Rows)
            {
                if (row.RowState == DataRowState.Deleted)
                    continue;
                number++;
                StringBuilder text = new StringBuilder();
                foreach (DataColumn column in data.Columns)
                {
                    if (text.Length > 0)
                        text.Append("   ");
                    text.Append(column.ColumnName).Append(": ").Append(Format(row[column]));
                }
                writer.Line("#" + number, writer.HeadFont);
                writer.Line(text.ToString(), writer.BodyFont);
            }
        }

        private static string Format(object value)
        {
            if (value == null || value is DBNull)
                return "";
            byte[] bytes = value as byte[];
            if (bytes != null)
                return "[" + bytes.Length + " bytes]";
            if (value is DateTime)
            {
                DateTime date = (DateTime)value;
                return date.TimeOfDay == TimeSpan.Zero ? date.ToString("d", CultureInfo.CurrentCulture) : date.ToString(CultureInfo.CurrentCulture);
            }
            return Convert.ToString(value, CultureInfo.CurrentCulture).Replace("\r\n", " ").Replace('\n', ' ').Replace('\r', ' ').Replace('\t', ' ');
        }

        /// <summary>Lays text out top to bottom, wrapping it and starting new pages as needed.</summary>
        private sealed class PageWriter
        {
            private readonly PdfDocument document;
            private readonly bool landscape;
            private XGraphics graphics;
            private double y;
            private double bottom;

            public readonly XFont TitleFont = new XFont(FileFontResolver.Family, 14, XFontStyleEx.Bold);
            public readonly XFont HeadFont = new XFont(FileFontResolver.Family, 8, XFontStyleEx.Bold);
            public readonly XFont BodyFont = new XFont(FileFontResolver.Family, 8, XFontStyleEx.Regular);

            public PageWriter(PdfDocument document, bool landscape)
            {
                this.document = document;
                this.landscape = landscape;
                NewPage();
            }

            public double Width { get; private set; }

            public void Space()
            {
                y += BodyFont.GetHeight() / 2;
            }

            public void Line(string text, XFont font)
            {
                foreach (string line in Wrap(text, font, Width))
                {
                    double height = font.GetHeight();
                    if (y + height > bottom)
                        NewPage();
                    graphics.DrawString(line, font, XBrushes.Black, Margin, y, XStringFormats.TopLeft);
                    y += height;
                }
            }

            public void Row(string[] cells, XFont font)
            {
                double columnWidth = Width / cells.Length;
                List<string>[] lines = new List<string>[cells.Length];
                int lineCount = 1;
                for (int i = 0; i < cells.Length; i++)
                {
                    lines[i] = Wrap(cells[i], font, columnWidth - CellGap);
                    lineCount = Math.Max(lineCount, lines[i].Count);
                }
                double height = font.GetHeight();
                if (y + lineCount * height > bottom)
                    NewPage();
                for (int i = 0; i < cells.Length; i++)
                {
                    for (int j = 0; j < lines[i].Count; j++)
                        graphics.DrawString(lines[i][j], font, XBrushes.Black, Margin + i * columnWidth, y + j * height, XStringFormats.TopLeft);
                }
                y += lineCount * height;
            }

            public void Finish()
            {
                graphics.Dispose();
            }

            private void NewPage()
            {
                if (graphics != null)
                    graphics.Dispose();
                PdfPage page = document.AddPage();
                page.Size = PageSize.Letter;
                page.Orientation = landscape ? PageOrientation.Landscape : PageOrientation.Portrait;
                graphics = XGraphics.FromPdfPage(page);
                Width = page.Width.Point - 2 * Margin;
                bottom = page.Height.Point - Margin;
                y = Margin;
            }

            /// <summary>Breaks text at blanks to fit the width; a word wider than it is cut.</summary>
            private List<string> Wrap(string text, XFont font, double width)
            {
                List<string> lines = new List<string>();
                string current = "";
                foreach (string word in (text ?? "").Split(' '))
                {
                    string candidate = current.Length == 0 ? word : current + " " + word;
                    if (graphics.MeasureString(candidate, font).Width <= width)
                    {
                        current = candidate;
                        continue;
                    }
                    if (current.Length > 0)
                        lines.Add(current);
                    current = word;
                    while (current.Length > 1 && graphics.MeasureString(current, font).Width > width)
                    {
                        int fit = current.Length - 1;
                        while (fit > 1 && graphics.MeasureString(current.Substring(0, fit), font).Width > width)
                            fit--;
                        lines.Add(current.Substring(0, fit));
                        current = current.Substring(fit);
                    }
                }
                lines.Add(current);
                return lines;
            }
        }
    }

    /// <summary>
    /// Gives PDFsharp a TrueType font from the system's font folders (DejaVu Sans on Linux, Arial on
    /// Windows), as PDFsharp's own resolver finds none under Mono.
    /// </summary>
    internal sealed class FileFontResolver : IFontResolver
    {
        public const string Family = "DejaVu Sans";

        private static readonly string[][] Candidates =
        {
            new[] { "DejaVuSans.ttf", "arial.ttf" },
            new[] { "DejaVuSans-Bold.ttf", "arialbd.ttf" }
        };

        private static readonly object Sync = new object();

        public static void Install()
        {
            lock (Sync)
            {
                if (GlobalFontSettings.FontResolver == null)
                    GlobalFontSettings.FontResolver = new FileFontResolver();
            }
        }

        public FontResolverInfo ResolveTypeface(string familyName, bool isBold, bool isItalic)
        {
            return new FontResolverInfo(isBold ? "1" : "0");
        }

        public byte[] GetFont(string faceName)
        {
            string[] names = Candidates[faceName == "1" ? 1 : 0];
            string[] folders =
            {
                "/usr/share/fonts",
                Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
            };
            foreach (string name in names)
            {
                foreach (string folder in folders)
                {
                    if (string.IsNullOrEmpty(folder) || !Directory.Exists(folder))
                        continue;
                    string[] found = Directory.GetFiles(folder, name, SearchOption.AllDirectories);
                    if (found.Length > 0)
                        return File.ReadAllBytes(found[0]);
                }
            }
            throw new FileNotFoundException("No TrueType font found for the PDF export (install fonts-dejavu-core).");
        }
    }
}
