// Stand-in for Microsoft.Reporting.WinForms (ReportViewer): the members TelreRio's report forms call.
// It does not read the RDLC layout named by ReportEmbeddedResource; it lays out the data it was given
// (each ReportDataSource: its name, its columns and rows) as plain text, shown in the viewer on
// RefreshReport and handed back by LocalReport.Render as a plain PDF ("PDF") or as UTF-8 text.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public enum DisplayMode { Normal, PrintLayout }

    public enum ZoomMode { FullPage, PageWidth, Percent }

    public class Warning
    {
    }

    public class ReportDataSource
    {
        public ReportDataSource() { }
        public ReportDataSource(string name, object value) { Name = name; Value = value; }
        public string Name { get; set; }
        public object Value { get; set; }
    }

    public class ReportDataSourceCollection : Collection<ReportDataSource>
    {
    }

    public class ServerReport
    {
        public string BearerToken { get; set; }
    }

    public class LocalReport
    {
        public ReportDataSourceCollection DataSources { get; } = new ReportDataSourceCollection();
        public string ReportEmbeddedResource { get; set; }
        public bool EnableExternalImages { get; set; }

        // The report's text: one block per data source, a header line of column names, then a line per row.
        public string RenderText()
        {
            var sb = new StringBuilder();
            sb.AppendLine(ReportEmbeddedResource ?? "");
            foreach (var ds in DataSources)
            {
                sb.AppendLine();
                sb.AppendLine("[" + ds.Name + "]");
                var list = ListBindingHelper.GetList(ds.Value) as IEnumerable;
                var props = ListBindingHelper.GetListItemProperties(ds.Value);
                sb.AppendLine(string.Join(" | ", props.Cast<PropertyDescriptor>().Select(p => p.Name)));
                if (list == null) continue;
                foreach (var item in list)
                    sb.AppendLine(string.Join(" | ", props.Cast<PropertyDescriptor>().Select(p => Convert.ToString(p.GetValue(item), CultureInfo.CurrentCulture))));
            }
            return sb.ToString();
        }

        public byte[] Render(string format, string deviceInfo, out string mimeType, out string encoding,
            out string fileNameExtension, out string[] streams, out Warning[] warnings)
        {
            streams = new string[0];
            warnings = new Warning[0];
            encoding = "utf-8";
            var text = RenderText();
            if (string.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase))
            {
                mimeType = "application/pdf";
                fileNameExtension = "pdf";
                return Pdf(text);
            }
            mimeType = "text/plain";
            fileNameExtension = "txt";
            return Encoding.UTF8.GetBytes(text);
        }

        // A plain PDF: A4 pages of Courier text lines, 60 lines a page, long lines cut at 95 characters.
        static byte[] Pdf(string text)
        {
            var lines = text.Replace("\r", "").Split('\n').Select(l => l.Length > 95 ? l.Substring(0, 95) : l).ToList();
            var pages = new List<List<string>>();
            for (int i = 0; i < lines.Count || pages.Count == 0; i += 60)
                pages.Add(lines.Skip(i).Take(60).ToList());
            var objs = new List<string>();
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>");
            objs.Add("<< /Type /Pages /Kids [" + string.Join(" ", pages.Select((p, n) => (4 + 2 * n) + " 0 R")) + "] /Count " + pages.Count + " >>");
            objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>");
            for (int n = 0; n < pages.Count; n++)
            {
                var content = new StringBuilder("BT /F1 9 Tf 11 TL 40 800 Td\n");
                foreach (var l in pages[n])
                    content.Append('(').Append(l.Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)")).Append(") '\n");
                content.Append("ET");
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " + (5 + 2 * n) + " 0 R >>");
                objs.Add("<< /Length " + Latin1.GetByteCount(content.ToString()) + " >>\nstream\n" + content + "\nendstream");
            }
            var ms = new MemoryStream();
            var offsets = new List<long>();
            Write(ms, "%PDF-1.4\n");
            for (int i = 0; i < objs.Count; i++)
            {
                offsets.Add(ms.Position);
                Write(ms, (i + 1) + " 0 obj\n" + objs[i] + "\nendobj\n");
            }
            long xref = ms.Position;
            var sb = new StringBuilder("xref\n0 " + (objs.Count + 1) + "\n0000000000 65535 f \n");
            foreach (var o in offsets) sb.Append(o.ToString("D10")).Append(" 00000 n \n");
            sb.Append("trailer\n<< /Size " + (objs.Count + 1) + " /Root 1 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
            Write(ms, sb.ToString());
            return ms.ToArray();
        }

        static readonly Encoding Latin1 = Encoding.GetEncoding(1252);
        static void Write(Stream s, string t) { var b = Latin1.GetBytes(t); s.Write(b, 0, b.Length); }
    }

    public class ReportViewer : UserControl
    {
        readonly TextBox view = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, WordWrap = false, Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericMonospace, 9f) };

        public ReportViewer() { Controls.Add(view); }

        public LocalReport LocalReport { get; } = new LocalReport();
        public ServerReport ServerReport { get; } = new ServerReport();
        public ZoomMode ZoomMode { get; set; }
        public int ZoomPercent { get; set; } = 100;
        public DisplayMode DisplayMode { get; private set; }

        public void SetDisplayMode(DisplayMode mode) { DisplayMode = mode; }

        public void RefreshReport() { view.Text = LocalReport.RenderText().Replace("\r", "").Replace("\n", Environment.NewLine); }
    }
}
