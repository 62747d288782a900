// Stand-in for DevExpress (not the vendor's code): DevExpress.XtraReports.UI members used by 005's reports.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using DevExpress.Utils;
using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.Shape;

namespace DevExpress.XtraReports.UI
{
    public enum PageBreak { None, BeforeBand, AfterBand, BeforeBandExceptFirstEntry }
    public enum GroupUnion { None, WithFirstDetail, WithFirstDetailBand = WithFirstDetail }
    public enum GroupFooterUnion { None, WithLastDetail }
    public enum SummaryRunning { None, Group, Report }
    public enum XRColumnSortOrder { None, Ascending }
    public enum SortingSummaryFunction { Count }
    public enum PrintOnPages { AllPages, NotWithReportHeaderAndReportFooter }

    public class StylePriority
    {
        public bool UseFont { get; set; }
        public bool UseTextAlignment { get; set; }
        public bool UseBorderDashStyle { get; set; }
    }

    public class ExpressionBinding
    {
        public ExpressionBinding(string eventName, string propertyName, string expression)
        { EventName = eventName; PropertyName = propertyName; Expression = expression; }
        public string EventName { get; set; }
        public string PropertyName { get; set; }
        public string Expression { get; set; }
    }

    public class XRControl : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public PointFloat LocationFloat { get; set; }
        public SizeF SizeF { get; set; }
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
        public Color BorderColor { get; set; }
        public BorderDashStyle BorderDashStyle { get; set; }
        public float BorderWidth { get; set; }
        public BorderSide Borders { get; set; }
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public bool KeepTogether { get; set; }
        public bool Visible { get; set; } = true;
        public StylePriority StylePriority { get; } = new StylePriority();
        public ItemCollection<XRControl> Controls { get; } = new ItemCollection<XRControl>();
        public ItemCollection<ExpressionBinding> ExpressionBindings { get; } = new ItemCollection<ExpressionBinding>();
    }

    public class XRSummary
    {
        public SummaryRunning Running { get; set; }
    }

    public class XRLabel : XRControl
    {
        public bool Multiline { get; set; }
        public bool CanShrink { get; set; }
        public bool AutoWidth { get; set; }
        public string TextFormatString { get; set; }
        public XRSummary Summary { get; set; }
    }

    public class XRPageInfo : XRLabel { }

    public class XRRichText : XRLabel, ISupportInitialize
    {
        public string SerializableRtfString { get; set; }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class XRPanel : XRControl { }

    public class XRShape : XRControl
    {
        public ShapeLine Shape { get; set; }
        public int Angle { get; set; }
        public float LineWidth { get; set; }
        public DashStyle LineStyle { get; set; }
    }

    public class XRTable : XRControl, ISupportInitialize
    {
        public ItemCollection<XRTableRow> Rows { get; } = new ItemCollection<XRTableRow>();
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class XRTableRow : XRControl
    {
        public double Weight { get; set; }
        public ItemCollection<XRTableCell> Cells { get; } = new ItemCollection<XRTableCell>();
    }

    public class XRTableCell : XRLabel
    {
        public double Weight { get; set; }
    }

    public class XRControlStyle : Component
    {
        public string Name { get; set; }
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public float BorderWidth { get; set; }
        public BorderSide Borders { get; set; }
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; }
    }

    public class GroupField
    {
        public GroupField(string fieldName, XRColumnSortOrder sortOrder) { FieldName = fieldName; SortOrder = sortOrder; }
        public string FieldName { get; set; }
        public XRColumnSortOrder SortOrder { get; set; }
    }

    public class XRGroupSortingSummary
    {
        public bool Enabled { get; set; }
        public SortingSummaryFunction Function { get; set; }
        public string FieldName { get; set; }
        public bool IgnoreNullValues { get; set; }
    }

    public class MultiColumn
    {
        public float ColumnSpacing { get; set; }
    }

    public class Band : XRControl
    {
        public float HeightF { get; set; }
        public PageBreak PageBreak { get; set; }
        public bool Expanded { get; set; }
    }

    public class TopMarginBand : Band { }
    public class BottomMarginBand : Band { }
    public class PageFooterBand : Band { }
    public class ReportFooterBand : Band { }

    public class PageHeaderBand : Band
    {
        public PrintOnPages PrintOn { get; set; }
    }

    public class DetailBand : Band
    {
        public MultiColumn MultiColumn { get; } = new MultiColumn();
        public bool KeepTogetherWithDetailReports { get; set; }
        public bool DrillDownExpanded { get; set; }
    }

    public class GroupHeaderBand : Band
    {
        public ItemCollection<GroupField> GroupFields { get; } = new ItemCollection<GroupField>();
        public GroupUnion GroupUnion { get; set; }
        public bool RepeatEveryPage { get; set; }
        public XRGroupSortingSummary SortingSummary { get; set; }
    }

    public class GroupFooterBand : Band
    {
        public GroupFooterUnion GroupUnion { get; set; }
    }

    public class XtraReportBase : Band
    {
        public ItemCollection<Band> Bands { get; } = new ItemCollection<Band>();
        public object DataSource { get; set; }
        public string DataMember { get; set; }
    }

    public class DetailReportBand : XtraReportBase
    {
        public int Level { get; set; }
    }

    public class XtraReport : XtraReportBase, ISupportInitialize
    {
        public Margins Margins { get; set; }
        public string Version { get; set; }
        public string DisplayName { get; set; }
        public ItemCollection<IComponent> ComponentStorage { get; } = new ItemCollection<IComponent>();
        public ItemCollection<XRControlStyle> StyleSheet { get; } = new ItemCollection<XRControlStyle>();
        public IReadOnlyList<string> PreviewLines { get; private set; } = new string[0];
        public void CreateDocument() => PreviewLines = ReportListing.Lines(this);
        public void ShowPreviewDialog() { CreateDocument(); ReportListing.Show(this); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
