/*
 * Fixed sheet row numbers. Row 1 holds the property names the exporter reads back, and data starts
 * at row 6.
 */
namespace ImportExport.Calvitro
{
    public static class ImportConstants
    {
        public static uint ColumnNameRow = 1;
        public static uint ColumnFriendlyNameRow = 2;
        public static uint ColumnExampleDataRow = 4;
        public static uint DataDividerRow = 5;
        public static uint DataStartRow = 6;
    }
}
