namespace ImportExport.Calvitro
{
    /// <summary>
    /// An extra tab of reference data (header row, rows of text) with a notes box beside it.
    /// ColumnWidths needs one width per header.
    /// </summary>
    public class SupplementalTab
    {
        public string TabName { get; set; }
        public string[] DataHeader { get; set; }
        public double[] ColumnWidths { get; set; }
        public IEnumerable<IEnumerable<string>> Data { get; set; }
        public string Notes { get; set; }
    }
}
