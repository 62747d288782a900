// Stand-in for DevExpress (not the vendor's code): no layout engine. A report is listed band by band and row by row
// as text lines (each label's text or bound value), split into pages at the bands' page breaks, and the preview
// window shows that listing.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraReports.UI
{
    internal class ReportListing
    {
        class Entry { public Band Band; public string Heading; public object Row; public IList<object> Group; }

        readonly XtraReport report;
        readonly List<List<Entry>> pages = new List<List<Entry>> { new List<Entry>() };
        readonly HashSet<Band> printed = new HashSet<Band>();
        readonly List<string> lines = new List<string>();
        IList<object> all;
        Entry repeatHeader;
        bool breakPending;

        ReportListing(XtraReport report) { this.report = report; }

        public static List<string> Lines(XtraReport report)
        {
            var listing = new ReportListing(report);
            listing.all = Rows(report.DataSource, report.DataMember);
            listing.ListBody(report, listing.all);
            listing.Render();
            return listing.lines;
        }

        public static void Show(XtraReport report)
        {
            using (var form = new Form { Text = "Print Preview (report stand-in): " + (report.DisplayName ?? report.GetType().Name), Width = 900, Height = 700 })
            {
                form.Controls.Add(new TextBox
                {
                    Multiline = true, ReadOnly = true, WordWrap = false, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill,
                    Font = new Font(FontFamily.GenericMonospace, 9), Lines = report.PreviewLines.ToArray()
                });
                form.ShowDialog();
            }
        }

        internal static IList<object> Rows(object source, string member)
        {
            switch (source)
            {
                case null: return new object[] { null };
                case DataSet ds:
                    var table = string.IsNullOrEmpty(member) ? ds.Tables[0] : ds.Tables[member];
                    return Rows(table ?? throw new ArgumentException("The DataSet has no table " + member), null);
                case DataTable t: return t.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).Cast<object>().ToList();
                case IList list: return list.Cast<object>().ToList();
            }
            throw new NotSupportedException("The report stand-in reads a DataSet, DataTable or IList as DataSource, not " + source.GetType().Name);
        }

        static bool Readable(object source) => source is DataSet || source is DataTable || source is IList;

        internal static object Field(object row, string name)
        {
            if (row is DataRowView view) row = view.Row;
            object value = row is DataRow r ? (r.Table.Columns.Contains(name) ? r[name] : null)
                : row == null ? null : TypeDescriptor.GetProperties(row).Find(name, true)?.GetValue(row);
            return value is DBNull ? null : value;
        }

        void ListBody(XtraReportBase owner, IList<object> rows)
        {
            // Only the first group header and the first group footer are used here, whereas
            // DevExpress nests several group headers by their Level.
            var header = owner.Bands.OfType<GroupHeaderBand>().FirstOrDefault();
            var footer = owner.Bands.OfType<GroupFooterBand>().FirstOrDefault();
            var detail = owner.Bands.OfType<DetailBand>().FirstOrDefault();
            var subReports = owner.Bands.OfType<DetailReportBand>().ToList();
            var fields = header?.GroupFields.Select(g => g.FieldName).ToList() ?? new List<string>();
            // Groups are always sorted ascending by their fields in this stub, while a DevExpress
            // GroupField can also sort descending or keep the data order.
            var sorted = rows.OrderBy(r => r, Comparer<object>.Create((a, b) => fields
                .Select(f => Expression.CompareValues(Field(a, f), Field(b, f))).FirstOrDefault(c => c != 0))).ToList();
            var outerRepeat = repeatHeader;
            int n = 0;
            for (int start = 0; start < sorted.Count;)
            {
                int end = start + 1;
                while (end < sorted.Count && fields.All(f => Expression.CompareValues(Field(sorted[start], f), Field(sorted[end], f)) == 0)) end++;
                var group = sorted.GetRange(start, end - start);
                if (header != null)
                {
                    var heading = header.Name + string.Concat(fields.Select(f => $", {f} = {Expression.Str(Field(group[0], f))}"));
                    var entry = Add(header, heading, group[0], group);
                    if (header.RepeatEveryPage) repeatHeader = entry;
                }
                foreach (var row in group)
                {
                    n++;
                    if (detail != null) Add(detail, $"{detail.Name}, row {n}", row, group);
                    // Each readable detail report lists every row of its own source under each
                    // master row, with no filtering by a master-detail relation as DevExpress
                    // applies.
                    foreach (var sub in subReports.Where(s => Readable(s.DataSource))) ListBody(sub, Rows(sub.DataSource, sub.DataMember));
                }
                if (footer != null) Add(footer, footer.Name, group[group.Count - 1], group);
                repeatHeader = outerRepeat;
                start = end;
            }
            foreach (var sub in subReports.Where(s => !Readable(s.DataSource))) ListBody(sub, rows);
            foreach (var band in owner.Bands.OfType<ReportFooterBand>()) Add(band, band.Name, rows.LastOrDefault(), rows);
        }

        Entry Add(Band band, string heading, object row, IList<object> group)
        {
            bool before = band.PageBreak == PageBreak.BeforeBand || band.PageBreak == PageBreak.BeforeBandExceptFirstEntry && printed.Contains(band);
            if (before && !HasContent(band)) breakPending = true;
            else if (before || breakPending) NewPage(band);
            if (band.PageBreak == PageBreak.AfterBand) breakPending = true;
            printed.Add(band);
            var entry = new Entry { Band = band, Heading = heading, Row = row, Group = group };
            pages[pages.Count - 1].Add(entry);
            return entry;
        }

        void NewPage(Band next)
        {
            breakPending = false;
            if (!pages[pages.Count - 1].Any(e => HasContent(e.Band))) return;
            pages.Add(new List<Entry>());
            if (repeatHeader != null && repeatHeader.Band != next) pages[pages.Count - 1].Add(repeatHeader);
        }

        static bool HasContent(Band band) => band.Controls.Any(c => c.Visible);

        void Render()
        {
            for (int i = 0; i < pages.Count; i++)
            {
                lines.Add($"--- Page {i + 1} of {pages.Count} ---");
                var row = pages[i].Select(e => e.Row).FirstOrDefault(r => r != null);
                foreach (var band in report.Bands.Where(b => b is TopMarginBand || b is PageHeaderBand)) Render(band, band.Name, row, all, i + 1);
                foreach (var e in pages[i]) Render(e.Band, e.Heading, e.Row, e.Group, i + 1);
                foreach (var band in report.Bands.Where(b => b is PageFooterBand || b is BottomMarginBand)) Render(band, band.Name, row, all, i + 1);
            }
        }

        void Render(Band band, string heading, object row, IList<object> group, int page)
        {
            var scope = band is DetailBand ? (row == null ? new object[0] : new[] { row })
                : band is GroupHeaderBand || band is GroupFooterBand ? group : all;
            var texts = new List<string>();
            foreach (var control in Ordered(band.Controls)) Walk(control, row, scope, group, page, texts);
            if (texts.Count == 0) return;
            lines.Add(heading);
            lines.AddRange(texts);
        }

        static IEnumerable<XRControl> Ordered(IEnumerable<XRControl> controls) =>
            controls.OrderBy(c => c.LocationFloat.Y).ThenBy(c => c.LocationFloat.X);

        void Walk(XRControl control, object row, IList<object> scope, IList<object> group, int page, List<string> texts)
        {
            if (!control.Visible) return;
            if (control is XRLabel label)
            {
                var text = Text(label, row, scope, group, page);
                if (!string.IsNullOrEmpty(text)) texts.Add($"  {label.Name}: {text}");
            }
            var children = control is XRTable table ? table.Rows.Cast<XRControl>()
                : control is XRTableRow tableRow ? tableRow.Cells.Cast<XRControl>() : Ordered(control.Controls);
            foreach (var child in children) Walk(child, row, scope, group, page, texts);
        }

        string Text(XRLabel label, object row, IList<object> scope, IList<object> group, int page)
        {
            // Every XRPageInfo gets the page number and page count in this stub, whatever kind it
            // is set to; DevExpress can also show a date, the user name or Roman numerals.
            if (label is XRPageInfo) return string.Format(label.TextFormatString ?? "{0}", page, pages.Count);
            var binding = label.ExpressionBindings.LastOrDefault(b => b.PropertyName == "Text");
            if (binding == null) return label.Text;
            if (label.Summary?.Running == SummaryRunning.Group) scope = group;
            if (label.Summary?.Running == SummaryRunning.Report) scope = all;
            var value = Expression.Evaluate(binding.Expression, new EvalContext { Row = row, Scope = scope });
            if (value == null) return "";
            return string.IsNullOrEmpty(label.TextFormatString) ? Expression.Str(value) : string.Format(CultureInfo.CurrentCulture, label.TextFormatString, value);
        }
    }
}
