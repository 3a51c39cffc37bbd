// Stand-in for the DevExpress suite: reports of bands and controls, rendered as text pages for preview and PDF.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public enum ReportUnit { HundredthsOfAnInch, TenthsOfAMillimeter }

    public class XRBinding
    {
        /// <summary>
        /// The property name and data source are ignored, so the binding always supplies the
        /// control's text from the report's current row, whereas DevExpress binds the named
        /// property to the given source.
        /// </summary>
        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString) { DataMember = dataMember; FormatString = formatString; }
        public string DataMember { get; }
        public string FormatString { get; }
    }

    public class XRControl : ISupportInitialize
    {
        public string Name { get; set; }
        public float Dpi { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        public string Text { get; set; }
        public List<XRBinding> DataBindings { get; } = new List<XRBinding>();
        public void BeginInit() { }
        public void EndInit() { }

        // A bound control shows the row's value (nothing when it is empty), others their Text.
        internal virtual string Render(object row)
        {
            // Only the first binding is used, while DevExpress applies each binding to its own
            // property.
            var b = DataBindings.FirstOrDefault();
            if (b == null) return Text;
            var v = row == null ? null : TypeDescriptor.GetProperties(row)[b.DataMember]?.GetValue(row);
            return v == null || v is DBNull || v.ToString() == "" ? null : b.FormatString == null ? v.ToString() : string.Format(b.FormatString, v);
        }
    }

    public class XRLabel : XRControl { }

    public class XRRichText : XRControl
    {
        public string Rtf { get; set; }
        public string SerializableRtfString { get => Rtf; set => Rtf = value; }
        /// <summary>
        /// Formatting is dropped and only the RTF's plain text is shown, whereas DevExpress draws
        /// the rich text with its fonts and layout.
        /// </summary>
        internal override string Render(object row) => PlainText(Rtf);

        static readonly Regex Token = new Regex(@"\\([a-z]+)(-?\d+)? ?|\\'([0-9a-fA-F]{2})|\\(.)|([{}])|[\r\n]+|([^\\{}\r\n]+)");
        static readonly string[] Skipped = { "fonttbl", "colortbl", "stylesheet", "info", "pict", "header", "footer" };

        static string PlainText(string rtf)
        {
            if (rtf == null || !rtf.StartsWith("{\\rtf")) return rtf;
            var sb = new StringBuilder();
            var groups = new Stack<bool>();
            bool skip = false, dropOne = false;
            foreach (Match m in Token.Matches(rtf))
            {
                string word = m.Groups[1].Value, text = null;
                if (m.Groups[5].Success) { if (m.Value == "{") groups.Push(skip); else if (groups.Count > 0) skip = groups.Pop(); continue; }
                if (Skipped.Contains(word) || m.Groups[4].Value == "*") skip = true;
                else if (word == "par" || word == "line") text = "\n";
                else if (word == "tab") text = "\t";
                else if (word == "u") { text = ((char)(short)int.Parse(m.Groups[2].Value)).ToString(); sb.Append(skip ? "" : text); dropOne = true; continue; }
                else if (m.Groups[3].Success) text = dropOne ? "" : Encoding.GetEncoding(1252).GetString(new[] { Convert.ToByte(m.Groups[3].Value, 16) });
                else if (m.Groups[4].Success) text = "\\{}".Contains(m.Groups[4].Value) ? m.Groups[4].Value : m.Groups[4].Value == "~" ? " " : "";
                else if (m.Groups[6].Success) text = dropOne ? m.Value.Substring(1) : m.Value;
                if (!m.Groups[1].Success || text != null) dropOne = false;
                if (!skip) sb.Append(text);
            }
            return sb.ToString().Trim('\n');
        }
    }

    public class Band : XRControl
    {
        public List<XRControl> Controls { get; } = new List<XRControl>();
        public int Height { get; set; }
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; }
    }
    public class DetailBand : Band { }
    public class PageHeaderBand : Band { }
    public class PageFooterBand : Band { }

    public class XtraReport : Component, ISupportInitialize
    {
        internal const int FontSize = 10, Leading = 13;
        public List<Band> Bands { get; } = new List<Band>();
        public object DataSource { get; set; }
        public float Dpi { get; set; }
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public int PageHeight { get; set; } = 1100;
        public int PageWidth { get; set; } = 850;
        public PaperKind PaperKind { get; set; }
        public ReportUnit ReportUnit { get; set; }
        public string Version { get; set; }
        public PrintingSystem PrintingSystem { get; } = new PrintingSystem();
        public ExportOptions ExportOptions { get; } = new ExportOptions();
        public void BeginInit() { }
        public void EndInit() { }

        internal int Pt(int v) => (int)(v * (ReportUnit == ReportUnit.TenthsOfAMillimeter ? 72f / 254 : 0.72f));

        // Header bands once, the detail band once per data row (once with no data source), footers last.
        internal List<List<string>> Render()
        {
            var lines = new List<string>();
            int width = (int)((Pt(PageWidth) - Pt(Margins.Left) - Pt(Margins.Right)) / (FontSize * 0.55f));
            var list = DataSource is IListSource s ? s.GetList() : DataSource as IEnumerable;
            // Header bands print once at the start and footers once at the end, unlike DevExpress,
            // which repeats page header and page footer bands on every page.
            foreach (var band in Bands.OrderBy(b => b is PageHeaderBand ? 0 : b is DetailBand ? 1 : 2))
                foreach (var row in band is DetailBand && list != null ? list.Cast<object>() : new object[] { null })
                {
                    // Controls sharing a Y become one wrapped text line in a single fixed font,
                    // ignoring sizes, fonts and band heights, whereas DevExpress draws each
                    // control at its own location and size.
                    foreach (var g in band.Controls.GroupBy(c => c.Location.Y).OrderBy(g => g.Key))
                    {
                        var text = string.Join(" ", g.OrderBy(c => c.Location.X).Select(c => c.Render(row)).Where(t => !string.IsNullOrEmpty(t)));
                        if (text.Length > 0) lines.AddRange(Wrap(text, width));
                    }
                    if (band is DetailBand) lines.Add("");
                }
            int perPage = Math.Max(1, (Pt(PageHeight) - Pt(Margins.Top) - Pt(Margins.Bottom)) / Leading);
            var pages = new List<List<string>>();
            for (int i = 0; i < lines.Count || pages.Count == 0; i += perPage) pages.Add(lines.Skip(i).Take(perPage).ToList());
            return pages;
        }

        static IEnumerable<string> Wrap(string text, int width)
        {
            foreach (var para in text.Replace("\r", "").Replace("\t", "    ").Split('\n'))
            {
                var line = "";
                foreach (var word in para.Split(' '))
                {
                    if (line.Length > 0 && line.Length + word.Length >= width) { yield return line; line = ""; }
                    line += (line.Length > 0 ? " " : "") + word;
                }
                yield return line;
            }
        }

        public void ExportToPdf(string path) =>
            PdfWriter.Write(path, Render(), Pt(PageWidth), Pt(PageHeight), Pt(Margins.Left), Pt(Margins.Top), FontSize, Leading, ExportOptions.Pdf.DocumentOptions.Title ?? PrintingSystem.Document.Name);
    }

    public class ReportPrintTool : IDisposable
    {
        readonly XtraReport report;
        public ReportPrintTool(XtraReport report) { this.report = report; }
        /// <summary>
        /// Shows a plain form offering only Export to PDF and Close, not the DevExpress ribbon
        /// preview with its print and page setup commands.
        /// </summary>
        public void ShowRibbonPreviewDialog() { using (var f = new PreviewForm(report)) f.ShowDialog(); }
        // The preview form is released when it closes; the tool holds nothing else.
        public void Dispose() { }
    }

    // Each page is a white sheet at 96 dpi with the rendered lines, as the PDF places them.
    class PreviewForm : Form
    {
        public PreviewForm(XtraReport r)
        {
            Text = "Print Preview " + r.PrintingSystem.Document.Name;
            Size = new Size(880, 760);
            StartPosition = FormStartPosition.CenterParent;
            Font = new Font(FontFamily.GenericSansSerif, XtraReport.FontSize);
            var sheets = new FlowLayoutPanel { Dock = DockStyle.Fill, AutoScroll = true, FlowDirection = FlowDirection.TopDown, WrapContents = false, BackColor = Color.Gray };
            foreach (var lines in r.Render())
            {
                var sheet = new Panel { Text = string.Join("\n", lines), Size = new Size(r.Pt(r.PageWidth) * 4 / 3, r.Pt(r.PageHeight) * 4 / 3), BackColor = Color.White, Margin = new Padding(12) };
                sheet.Paint += (s, e) =>
                {
                    for (int i = 0; i < lines.Count; i++)
                        e.Graphics.DrawString(lines[i], Font, Brushes.Black, r.Pt(r.Margins.Left) * 4f / 3, (r.Pt(r.Margins.Top) + i * XtraReport.Leading) * 4f / 3);
                };
                sheets.Controls.Add(sheet);
            }
            var bar = new ToolStrip();
            if (!r.PrintingSystem.Hidden.Contains(PrintingSystemCommand.ExportPdf))
                bar.Items.Add("Export to PDF...", null, (s, e) =>
                {
                    using (var d = new SaveFileDialog { Filter = "PDF|*.pdf", FileName = r.ExportOptions.PrintPreview.DefaultFileName })
                        if (d.ShowDialog(this) == DialogResult.OK) r.ExportToPdf(d.FileName);
                });
            bar.Items.Add("Close", null, (s, e) => Close());
            Controls.Add(sheets);
            Controls.Add(bar);
        }
    }
}
