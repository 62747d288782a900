/*
 * Fixed numeric style indices used by the ExcelTemplate partial class, one for each kind of
 * template row or cell.
 */
#nullable disable
namespace ImportExport.Calvitro
{
    public partial class ExcelTemplate
    {
        private uint DataColumnRowStyleId = 4;
        private uint FriendlyNameStyleId = 28;
        private uint FriendlyNameRequiredStyleId = 26;
        private uint ExampleDataRowStyleId = 13;
        private uint DataDividerRowStyleId = 2;
        private uint SuppDataHeaderStyleId = 19;
        private uint SuppDataRowStyleId = 17;
        private uint SuppNotesStyleId = 31;
    }
}
