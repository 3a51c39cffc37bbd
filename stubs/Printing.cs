// Stand-in for the DevExpress suite: printing system, export options and a small PDF writer.
using System.Collections.Generic;
using System.IO;
using System.Text;

namespace DevExpress.XtraPrinting
{
    public enum TextAlignment { TopLeft }
    public enum PrintingSystemCommand { ExportPdf, PageSetup, Customize, Print }
    public enum CommandVisibility { None, All }

    /// <summary>
    /// The constructor ignores every argument, so each PaddingInfo is empty, unlike DevExpress,
    /// which keeps the four paddings and the dpi.
    /// </summary>
    public struct PaddingInfo { public PaddingInfo(int left, int right, int top, int bottom, float dpi) { } }

    public class Document { public string Name { get; set; } }

    /// <summary>
    /// Only command visibility and a document name are kept here, whereas the DevExpress printing
    /// system also builds, prints and exports documents.
    /// </summary>
    public class PrintingSystem
    {
        internal readonly HashSet<PrintingSystemCommand> Hidden = new HashSet<PrintingSystemCommand>();
        public Document Document { get; } = new Document();
        public void SetCommandVisibility(PrintingSystemCommand command, CommandVisibility visibility)
        { if (visibility == CommandVisibility.None) Hidden.Add(command); else Hidden.Remove(command); }
    }

    public class ExportOptions
    {
        public PrintPreviewExportOptions PrintPreview { get; } = new PrintPreviewExportOptions();
        public PdfExportOptions Pdf { get; } = new PdfExportOptions();
    }
    public class PrintPreviewExportOptions { public string DefaultFileName { get; set; } public bool ShowOptionsBeforeExport { get; set; } }
    public class PdfExportOptions { public PdfDocumentOptions DocumentOptions { get; } = new PdfDocumentOptions(); }
    public class PdfDocumentOptions { public string Title { get; set; } }

    // Pages of text lines in Helvetica (WinAnsi); sizes in points, (left, top) is the first line's corner.
    static class PdfWriter
    {
        static readonly Encoding W = Encoding.GetEncoding(1252);
        static string Str(string s) => "(" + W.GetString(W.GetBytes(s)).Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)") + ")";

        internal static void Write(string file, List<List<string>> pages, int width, int height, int left, int top, int size, int leading, string title)
        {
            var o = new List<string> { "<</Type/Catalog/Pages 2 0 R>>", "", "<</Type/Font/Subtype/Type1/BaseFont/Helvetica/Encoding/WinAnsiEncoding>>", "<</Title" + Str(title ?? "") + ">>" };
            var kids = new StringBuilder();
            foreach (var page in pages)
            {
                var c = new StringBuilder($"BT/F1 {size} Tf {leading} TL {left} {height - top - size} Td");
                foreach (var line in page) c.Append(Str(line)).Append("Tj T*");
                c.Append(" ET");
                o.Add($"<</Type/Page/Parent 2 0 R/MediaBox[0 0 {width} {height}]/Resources<</Font<</F1 3 0 R>>>>/Contents {o.Count + 2} 0 R>>");
                kids.Append(o.Count).Append(" 0 R ");
                o.Add($"<</Length {c.Length}>>stream\n{c}\nendstream");
            }
            o[1] = $"<</Type/Pages/Kids[{kids}]/Count {pages.Count}>>";
            var pdf = new StringBuilder("%PDF-1.4\n");
            var offsets = new List<int>();
            for (int i = 0; i < o.Count; i++) { offsets.Add(pdf.Length); pdf.Append($"{i + 1} 0 obj\n{o[i]}\nendobj\n"); }
            int xref = pdf.Length;
            pdf.Append($"xref\n0 {o.Count + 1}\n0000000000 65535 f \n");
            foreach (var off in offsets) pdf.Append(off.ToString("D10")).Append(" 00000 n \n");
            pdf.Append($"trailer\n<</Size {o.Count + 1}/Root 1 0 R/Info 4 0 R>>\nstartxref\n{xref}\n%%EOF\n");
            File.WriteAllBytes(file, W.GetBytes(pdf.ToString()));
        }
    }
}
