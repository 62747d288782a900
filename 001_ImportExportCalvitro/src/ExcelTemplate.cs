/*
 * Builds an Excel import template workbook from a list of interface types: one sheet per
 * interface, plus optional supplemental sheets. CreateTemplate sorts the interfaces by a
 * DisplayOrder attribute, turns each into TabData and drops excluded columns, then hands the list
 * to CreateExcelFile, which writes the OpenXML package. Each main sheet gets a column-name row, a
 * friendly-name row, an example row and a divider row. The column definitions and all three
 * column-based rows walk tab.Columns with identical rules, so a given colIndex means the same
 * field everywhere. Supplemental sheets get a coloured tab, a header row, data rows and a merged
 * notes block.
 */
using System.Reflection;
using DocumentFormat.OpenXml;
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Spreadsheet;

namespace ImportExport.Calvitro
{
    public partial class ExcelTemplate
    {
        public void CreateTemplate(List<Type> interfaces, string fileNameAndPath, List<string>? excluded, List<SupplementalTab>? supplementalTabs)
        {
            var tabs = new List<TabData>();

            // The attribute is matched by type name and its DisplayOrder property is read by
            // reflection and unboxed to int; an interface without the attribute sorts as 0.
            // OrderBy is stable, so interfaces with equal order keep their input order.
            foreach (var itype in interfaces
                                          .Select(q => new
                                          {
                                              Interface = q,
                                              DisplayOrderAttribute = q.GetCustomAttributes()
                                                  .FirstOrDefault(a => a.GetType().Name.Equals("DisplayOrderAttribute"))
                                          })
                                          .Select(q => new { Interface = q.Interface, DisplayOrder = q.DisplayOrderAttribute == null ? 0 : (int)q.DisplayOrderAttribute.GetType().GetProperty("DisplayOrder").GetValue(q.DisplayOrderAttribute) })
                                          .OrderBy(o => o.DisplayOrder)
                                          .Select(q => q.Interface)
                                          .ToList())
            {
                var tab = TypeToTabData.Extract(itype);

                // Exclusion is an exact, case-sensitive match on column Name, and it applies to
                // every tab; a null list excludes nothing.
                excluded?.ForEach(columnName =>
                {
                    tab.Columns.RemoveAll(q => q.Name.Equals(columnName));
                });

                tabs.Add(tab);
            }

            CreateExcelFile(fileNameAndPath, tabs, supplementalTabs);
        }
        /// <summary>
        /// Turns underscores into spaces and trims the ends, e.g. "_Not_Applicable" becomes "Not
        /// Applicable".
        /// </summary>
        string MakeNameFriendly(string value)
        {
            value = value.Replace("_", " ").Trim();
            return value;
        }
        private void CreateExcelFile(string fileNameAndPath, List<TabData> tabs, List<SupplementalTab>? supplementalTabs)
        {
            var spreadsheetDocument = SpreadsheetDocument.Create(fileNameAndPath, SpreadsheetDocumentType.Workbook);
            spreadsheetDocument.PackageProperties.Title = "Import Template 2024";
            var workbookpart = spreadsheetDocument.AddWorkbookPart();
            workbookpart.Workbook = new Workbook();
            var workbookStylesPart = workbookpart.AddNewPart<WorkbookStylesPart>();
            workbookStylesPart.Stylesheet = new Stylesheet();
            workbookStylesPart.Stylesheet = GenerateStylesheet();
            // sheetId starts at 1 and is shared by both loops below, so main and supplemental
            // sheets get distinct, consecutive IDs in the order they are added.
            var sheets = spreadsheetDocument.WorkbookPart.Workbook.AppendChild(new Sheets());
            uint sheetId = 0x01;

            foreach (var tab in tabs)
            {
                var workSheetPart = workbookpart.AddNewPart<WorksheetPart>();
                var worksheet = new Worksheet();
                var sheetData = new SheetData();
                var columns = new Columns();

                uint colIndex = 1;
                // Read-only columns get no sheet column. An enum field becomes one column per
                // value other than "NoSelection". For example, values NoSelection, Active and
                // Closed produce two columns. The row generators below must follow the same rules
                // or their cells will sit under the wrong column.
                foreach (var column in tab.Columns)
                {
                    if (!column.ReadOnly)
                    {
                        if (!column.IsEnum)
                        {
                            columns.Append(new OpenXmlElement[] { AddColumn(column, colIndex) });
                            colIndex++;
                        }
                        else
                        {
                            foreach (var enumValue in column.EnumerationValues.Where(q => !q.Equals("NoSelection")))
                            {
                                columns.Append(new OpenXmlElement[] { AddColumn(column, colIndex) });
                                colIndex++;
                            }
                        }
                    }
                }


                // Columns is appended before SheetData because the worksheet schema requires the
                // cols element to come first.
                worksheet.AppendChild(columns);

                workSheetPart.Worksheet = worksheet;
                worksheet.AppendChild(sheetData);
                var sheet = new Sheet()
                {
                    Id = spreadsheetDocument.WorkbookPart.GetIdOfPart(workSheetPart),
                    SheetId = sheetId,
                    Name = tab.DisplayName
                };
                sheets.Append(new OpenXmlElement[] { sheet });
                sheetId++;


                // Rows are appended in this order, and SheetData rows must be in ascending
                // RowIndex order. The ImportConstants row numbers therefore need to increase in
                // this same sequence.
                sheetData.AppendChild(GenerateColumnNameRow(tab));
                sheetData.AppendChild(GenerateFriendlyNameRow(tab));
                sheetData.AppendChild(GenerateExampleDataRow(tab));
                sheetData.AppendChild(GenerateDividerRow());
            }


            if (supplementalTabs != null)
            {
                foreach (var suppTab in supplementalTabs)
                {
                    var workSheetPart = workbookpart.AddNewPart<WorksheetPart>();
                    var worksheet = new Worksheet();
                    var sheetData = new SheetData();
                    var columns = new Columns();

                    uint colIndex = 1;
                    // The child order here is sheet properties, then columns, then sheet data,
                    // then merge cells, as the worksheet schema requires.
                    var sheetProperties = new SheetProperties();
                    // A negative tint darkens the theme colour, which marks supplemental tabs
                    // apart from the main ones.
                    var tabColor = new TabColor() { Theme = 5U, Tint = -0.249977111117893D };
                    sheetProperties.Append(new OpenXmlElement[] { tabColor });
                    worksheet.Append(new OpenXmlElement[] { sheetProperties });
                    var mergeCells = new MergeCells() { Count = 1U };
                    // With n header columns, the notes block spans columns n+2 through n+9 and
                    // rows 2 to 11, leaving column n+1 empty. For example, 3 headers give columns
                    // 5 to 12. Count is 1 because exactly one merge is added.
                    var notesRange = $"{GetExcelColumnName((uint)(suppTab.DataHeader.Length + 2))}2:{GetExcelColumnName((uint)(suppTab.DataHeader.Length + 9))}11";
                    var mergeCell = new MergeCell() { Reference = notesRange };
                    mergeCells.Append(new OpenXmlElement[] { mergeCell });


                    for (int i = 0; i < suppTab.DataHeader.Length; i++)
                    {
                        // ColumnWidths is indexed alongside DataHeader, so it needs at least as
                        // many entries as there are headers.
                        columns.Append(new OpenXmlElement[] {AddColumn(suppTab.DataHeader[i], colIndex, suppTab.ColumnWidths[i])});
                        colIndex++;
                    }
                    worksheet.AppendChild(columns);
                    workSheetPart.Worksheet = worksheet;
                    worksheet.AppendChild(sheetData);

                    worksheet.Append(new OpenXmlElement[] { mergeCells });

                    var sheet = new Sheet()
                    {
                        Id = spreadsheetDocument.WorkbookPart.GetIdOfPart(workSheetPart),
                        SheetId = sheetId,
                        Name = suppTab.TabName
                    };
                    sheets.Append(new OpenXmlElement[] { sheet });
                    sheetId++;

                    // The title always takes row 1, so the data rows are added after it.
                    sheetData.AppendChild(GenerateSuppDataTitle(suppTab));
                    GenerateSuppDataRows(suppTab, sheetData);
                }
            }
            // Disposing the document writes the package to fileNameAndPath and releases the file.
            workbookpart.Workbook.Save();
            // Close the document.
            spreadsheetDocument.Dispose();

        }
        /// <summary>
        /// Builds the friendly-name row. Each cell shows the column's DisplayName; enum columns
        /// show "DisplayName: Value" with the value run through MakeNameFriendly. Required fields
        /// use a separate style so they stand out.
        /// </summary>
        private Row GenerateFriendlyNameRow(TabData tab)
        {
            var friendlyNameRow = new Row();
            friendlyNameRow.RowIndex = ImportConstants.ColumnFriendlyNameRow;
            uint colIndex = 1;
            foreach (var column in tab.Columns)
            {
                if (!column.ReadOnly)
                {
                    if (!column.IsEnum)
                    {
                        var friendlyNameDataColumn = new Cell()
                        {
                            DataType = CellValues.String,
                            CellValue = new CellValue(column.DisplayName),
                            StyleIndex = column.Required ? FriendlyNameRequiredStyleId : FriendlyNameStyleId,
                            CellReference = GetExcelColumnName(colIndex) + friendlyNameRow.RowIndex.ToString()
                        };

                        friendlyNameRow.AppendChild(friendlyNameDataColumn);
                        colIndex++;
                    }
                    else
                    {
                        // Expands enums exactly as CreateExcelFile does, so each friendly name
                        // lands over the matching column.
                        foreach (var enumValue in column.EnumerationValues.Where(q => !q.Equals("NoSelection")))
                        {
                            var friendlyNameDataColumn = new Cell()
                            {
                                DataType = CellValues.String,
                                CellValue = new CellValue(column.DisplayName + ": " + MakeNameFriendly(enumValue)),
                                StyleIndex = column.Required ? FriendlyNameRequiredStyleId : FriendlyNameStyleId,
                                CellReference = GetExcelColumnName(colIndex) + friendlyNameRow.RowIndex.ToString()
                            };

                            friendlyNameRow.AppendChild(friendlyNameDataColumn);
                            colIndex++;
                        }
                    }
                }

            }
            return friendlyNameRow;
        }
        /// <summary>
        /// Builds the row of column names. Plain fields write Name as it stands. Enum fields write
        /// "Name.Value" using the raw enum value, e.g. "Status.Active", so each expanded column can
        /// be told apart by its header.
        /// </summary>
        private Row GenerateColumnNameRow(TabData tab)
        {
            var columnNameRow = new Row();
            columnNameRow.RowIndex = ImportConstants.ColumnNameRow;
            uint colIndex = 1;
            foreach (var column in tab.Columns)
            {
                if (!column.ReadOnly)
                {
                    if (!column.IsEnum)
                    {
                        var nameDataColumn = new Cell()
                        {
                            DataType = CellValues.String,
                            CellValue = new CellValue(column.Name),
                            CellReference = GetExcelColumnName(colIndex) + columnNameRow.RowIndex.ToString(),
                            StyleIndex = DataColumnRowStyleId
                        };
                        columnNameRow.AppendChild(nameDataColumn);
                        colIndex++;
                    }
                    else
                    {
                        foreach (var enumValue in column.EnumerationValues.Where(q => !q.Equals("NoSelection")))
                        {

                            var nameDataColumn = new Cell()
                            {
                                DataType = CellValues.String,
                                CellValue = new CellValue( column.Name + "." + enumValue),
                                CellReference = GetExcelColumnName(colIndex) + columnNameRow.RowIndex.ToString(),
                                StyleIndex = DataColumnRowStyleId
                            };
                            columnNameRow.AppendChild(nameDataColumn);
                            colIndex++;
                        }
                    }

                }

            }
            return columnNameRow;
        }
        /// <summary>
        /// Builds the example row. Every expanded column of an enum field repeats the same
        /// ExampleData, because the value is taken from the field and not from the individual enum
        /// value.
        /// </summary>
        private Row GenerateExampleDataRow(TabData tab)
        {
            var exampleDataRow = new Row();
            exampleDataRow.RowIndex = ImportConstants.ColumnExampleDataRow;
            uint colIndex = 1;
            foreach (var column in tab.Columns)
            {
                if (!column.ReadOnly)
                {
                    if (!column.IsEnum)
                    {
                        var exampleDataRowValues = new Cell()
                        {
                            DataType = CellValues.String,
                            CellValue = new CellValue(column.ExampleData),
                            CellReference = GetExcelColumnName(colIndex) + exampleDataRow.RowIndex.ToString(),
                            StyleIndex = ExampleDataRowStyleId
                        };
                        exampleDataRow.AppendChild(exampleDataRowValues);
                        colIndex++;
                    }
                    else
                    {
                        foreach (var enumValue in column.EnumerationValues.Where(q => !q.Equals("NoSelection")))
                        {

                            var exampleDataRowValues = new Cell()
                            {
                                DataType = CellValues.String,
                                CellValue = new CellValue(column.ExampleData),
                                CellReference = GetExcelColumnName(colIndex) + exampleDataRow.RowIndex.ToString(),
                                StyleIndex = ExampleDataRowStyleId
                            };
                            exampleDataRow.AppendChild(exampleDataRowValues);
                            colIndex++;
                        }
                    }
                }

            }
            return exampleDataRow;
        }
        /// <summary>
        /// Places a single instruction cell in the first column of the divider row. The row has no
        /// other cells.
        /// </summary>
        private Row GenerateDividerRow()
        {
            var dividerRow = new Row();
            dividerRow.RowIndex = ImportConstants.DataDividerRow;
            uint colIndex = 1;
            var dividerRowValues = new Cell()
            {
                DataType = CellValues.String,
                CellValue = new CellValue("ENTER YOUR DATA BELOW Please do not make any changes in Rows above. Also, please do not change the name of this tab"),
                StyleIndex = DataDividerRowStyleId,
                CellReference = GetExcelColumnName(colIndex) + dividerRow.RowIndex.ToString()
            };
            dividerRow.AppendChild(dividerRowValues);
            return dividerRow;
        }
        /// <summary>
        /// Writes DataHeader entries left to right into row 1 with the supplemental header style,
        /// one cell per entry, matching the columns defined in CreateExcelFile.
        /// </summary>
        private Row GenerateSuppDataTitle(SupplementalTab tab)
        {
            var titleRow = new Row();
            titleRow.RowIndex = 1;
            uint colIndex = 1;
            foreach (var column in tab.DataHeader)
            {
                Cell dataColumn = new Cell()
                {
                    DataType = CellValues.String,
                    CellValue = new CellValue(column),
                    CellReference = GetExcelColumnName(colIndex) + titleRow.RowIndex.ToString(),
                    StyleIndex = SuppDataHeaderStyleId
            };

                titleRow.AppendChild(dataColumn);
                colIndex++;
            }
            return titleRow;
        }
    }
}
