/*
 * Round-trip tests for the Excel export, template and import library. Each test writes a workbook
 * to its own temporary .xlsx file and checks it either by importing it with ImportExcelData or by
 * opening the package with the Open XML SDK and reading sheet names, cell references and values.
 * Some tests edit the written file in place before importing, to create a gap in row numbers or a
 * bad cell value. The attributes on IEmployee, Shift and INote supply the tab titles, display
 * order and validation rules the assertions expect.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.IO;
using System.Linq;
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Spreadsheet;
using ImportExport.Calvitro;
using Xunit;

namespace ImportExportCalvitro.Tests
{
    public class DataInterfaceAttribute : Attribute { }
    public class ImportExportTitleAttribute : Attribute { public ImportExportTitleAttribute(string title) { } }
    public class DisplayOrderAttribute : Attribute { public DisplayOrderAttribute(int order) { DisplayOrder = order; } public int DisplayOrder { get; } }

    public enum Grade { NoSelection, Junior, Senior }

    [DataInterface, ImportExportTitle("Employees"), DisplayOrder(2)]
    public interface IEmployee
    {
        [Required, MaxLength(10)] string Name { get; set; }
        int Age { get; set; }
        decimal Salary { get; set; }
        DateTime Hired { get; set; }
        Grade Grade { get; set; }
    }

    public class Employee : IEmployee
    {
        public string Name { get; set; }
        public int Age { get; set; }
        public decimal Salary { get; set; }
        public DateTime Hired { get; set; }
        public Grade Grade { get; set; }
    }

    [ImportExportTitle("Shifts")]
    public class Shift { public string Name { get; set; } public Grade? Grade { get; set; } }

    [ImportExportTitle("Notes"), DisplayOrder(1)]
    public interface INote { string Text { get; set; } }

    public class ImportExportTests : IDisposable
    {
        /// <summary>
        /// xUnit creates a new instance of the class for each test, so every test gets a fresh
        /// GUID-named file and tests cannot read each other's workbooks.
        /// </summary>
        readonly string path = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".xlsx");
        /// <summary>
        /// Import is given this map so that rows from the IEmployee tab are built as Employee
        /// objects.
        /// </summary>
        readonly Dictionary<Type, Type> map = new Dictionary<Type, Type> { { typeof(IEmployee), typeof(Employee) } };

        /// <summary>
        /// xUnit calls Dispose after each test, so the temporary workbook is removed whether the
        /// test passed or failed.
        /// </summary>
        public void Dispose() => File.Delete(path);

        /// <summary>
        /// Returns a new object on each call, so a test can change it (as
        /// BadValuesGiveImportExceptions does with the name) without affecting the others.
        /// </summary>
        static Employee Ann() => new Employee { Name = "Ann", Age = 41, Salary = 1234.5m, Hired = new DateTime(2020, 3, 15), Grade = Grade.Senior };

        [Fact]
        public void ExportThenImportGivesTheObjectsBack()
        {
            var bob = new Employee { Name = "Bob", Age = 35, Salary = 99m, Hired = new DateTime(2019, 12, 1), Grade = Grade.NoSelection };
            new ExportExcelData().Export(new List<object> { Ann(), bob }, path, null, null);

            var import = new ImportExcelData();
            List<dynamic> items;
            using (var stream = File.OpenRead(path))
            {
                items = import.Import(stream, map);
            }

            // Reducing each object to a tuple lets Assert.Equal compare all five fields at once.
            // Bob's Grade.NoSelection must also survive the round trip.
            var got = items.Cast<Employee>().Select(e => (e.Name, e.Age, e.Salary, e.Hired, e.Grade)).ToList();
            Assert.Equal(new[] { ("Ann", 41, 1234.5m, new DateTime(2020, 3, 15), Grade.Senior), ("Bob", 35, 99m, new DateTime(2019, 12, 1), Grade.NoSelection) }, got);
            Assert.Empty(import.ImportExceptions());
        }

        [Fact]
        public void TemplateOrdersTabsAndExpandsEnumColumns()
        {
            // The third argument names properties to leave out, so Salary must not appear among
            // the column keys. The tabs are expected in DisplayOrder order: Notes (1) before
            // Employees (2), even though the types are passed the other way round.
            new ExcelTemplate().CreateTemplate(new List<Type> { typeof(IEmployee), typeof(INote) }, path, new List<string> { "Salary" }, null);

            using (var doc = SpreadsheetDocument.Open(path, false))
            {
                Assert.Equal(new[] { "Notes", "Employees" }, doc.WorkbookPart.Workbook.Sheets.Elements<Sheet>().Select(s => s.Name.Value));
                // The first row holds one key per column. The Grade enum is expected to expand
                // into one column per member, with NoSelection getting no column.
                var keys = ExportExcelData.GetNamedWorksheets(doc.WorkbookPart)["Employees"].Descendants<Row>().First().Elements<Cell>().Select(c => c.CellValue.Text);
                Assert.Equal(new[] { "Name", "Age", "Hired", "Grade.Junior", "Grade.Senior" }, keys);
            }
            // A template with headers but no data rows must import as an empty list.
            Assert.Empty(new ImportExcelData().Import(path, map));
        }

        [Fact]
        public void RowAfterAnOmittedRowIsReadFromItsOwnRowNumber()
        {
            // The data rows start at row 6, so Ann is written to row 6 and Bob to row 7.
            new ExportExcelData().Export(new List<object> { Ann(), new Employee { Name = "Bob", Age = 35 } }, path, null, null);
            // Opening with write access saves the edits when the document is disposed at the end
            // of the block.
            using (var doc = SpreadsheetDocument.Open(path, true))
            {
                var bob = ExportExcelData.GetNamedWorksheets(doc.WorkbookPart)["Employees"].Descendants<Row>().Single(r => r.RowIndex == 7);
                // Moving Bob to row 9 leaves row 8 missing. The import must follow RowIndex rather
                // than counting rows.
                bob.RowIndex = 9;
                foreach (var cell in bob.Elements<Cell>())
                    cell.CellReference = cell.CellReference.Value.Replace("7", "9");
            }

            var items = new ImportExcelData().Import(path, map).Cast<Employee>();

            Assert.Equal(new[] { ("Ann", 41), ("Bob", 35) }, items.Select(e => (e.Name, e.Age)));
        }

        [Fact]
        public void NullableEnumOptionColumns_TickTheSetMemberAndLeaveANullValueBlank()
        {
            // Name goes in column A and the option columns follow: Grade.Junior in B, Grade.Senior
            // in C.
            new ExportExcelData().Export(new List<object> { new Shift { Name = "Cy", Grade = Grade.Senior }, new Shift { Name = "Di" } }, path, null, null);
            using (var doc = SpreadsheetDocument.Open(path, false))
            {
                var cells = ExportExcelData.GetNamedWorksheets(doc.WorkbookPart).Values.Single().Descendants<Cell>().Where(c => c.CellValue != null);
                // Only cells that have a value are listed. Cy's unticked Junior column and both of
                // Di's option columns must therefore have no value at all, rather than FALSE.
                Assert.Equal(new[] { "A6=Cy", "C6=TRUE", "A7=Di" }, cells.Where(c => c.CellReference.Value.EndsWith("6") || c.CellReference.Value.EndsWith("7")).Select(c => c.CellReference.Value + "=" + c.CellValue.Text));
            }
        }

        [Fact]
        public void BadValuesGiveImportExceptions()
        {
            var ann = Ann();
            // 13 characters, over the MaxLength of 10 on IEmployee.Name.
            ann.Name = "Annabel Smith";
            new ExportExcelData().Export(new List<object> { ann }, path, null, null);
            using (var doc = SpreadsheetDocument.Open(path, true))
            {
                var age = ExportExcelData.GetNamedWorksheets(doc.WorkbookPart)["Employees"].Descendants<Cell>().Single(c => c.CellReference == "B6");
                // Column B is Age. Replacing its number with a string makes the value unparseable.
                age.CellValue = new CellValue("forty");
                age.DataType = CellValues.String;
            }

            var import = new ImportExcelData();
            var item = import.Import(path, map).Cast<Employee>().Single();

            // The over-long name is cut to its first 10 characters, and an error is still recorded
            // for it.
            Assert.Equal("Annabel Sm", item.Name);
            Assert.Equal(new[] { "Name: You can only enter up to 10 characters in this field.", "Age: Please enter a valid number." },
                import.ImportExceptions()["IEmployee|0"].Select(e => e.PropertyName + ": " + e.Message));
        }

        [Fact]
        public void SupplementalTabHoldsDataAndNotes()
        {
            // A plain tab with no data type behind it: a header row, data rows and a free-text
            // note.
            var codes = new SupplementalTab
            {
                TabName = "Codes",
                DataHeader = new[] { "Code", "Meaning" },
                ColumnWidths = new[] { 10d, 30d },
                Data = new List<string[]> { new[] { "1A", "Offer" }, new[] { "1B", "No offer" } },
                Notes = "Use these codes"
            };
            new ExcelTemplate().CreateTemplate(new List<Type> { typeof(IEmployee) }, path, null, new List<SupplementalTab> { codes });

            using (var doc = SpreadsheetDocument.Open(path, false))
            {
                var sheet = ExportExcelData.GetNamedWorksheets(doc.WorkbookPart)["Codes"];
                var text = sheet.Descendants<Cell>().Where(c => c.CellValue != null).ToDictionary(c => c.CellReference.Value, c => c.CellValue.Text);
                // The header is in row 1 and the data starts in row 2. The note sits in column D,
                // one column past the two data columns, on the first data row.
                Assert.Equal(new Dictionary<string, string> { { "A1", "Code" }, { "B1", "Meaning" }, { "A2", "1A" }, { "B2", "Offer" }, { "D2", "Use these codes" }, { "A3", "1B" }, { "B3", "No offer" } }, text);
                // The note's cell is merged with the area to its right and below it: 8 columns (D
                // to K) by 10 rows (2 to 11).
                Assert.Equal("D2:K11", sheet.Descendants<MergeCell>().Single().Reference.Value);
            }
        }
    }
}
