/*
 * Reads an Excel workbook read-only through the Open XML SDK and turns its rows into objects. For
 * each interface key in the supplied map, it finds the sheet named by the interface's tab display
 * name and reads header names from the column-name row. For each row after the divider row, it
 * creates the mapped concrete type and fills the properties whose names match headers. Enum
 * properties are set from "Name.Member" headers whose cell reads TRUE. Conversion problems are
 * gathered per kept row into a shared dictionary, which each Import call clears first, so it only
 * ever reflects the latest import.
 */
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Spreadsheet;
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Reflection;

namespace ImportExport.Calvitro
{
    public class ImportExcelData
    {
        /// <summary>
        /// Returns the live dictionary rather than a copy; keys look like "IOrder|3", the interface
        /// name plus the item's position among kept rows.
        /// </summary>
        public Dictionary<string, List<ImportException>> ImportExceptions()
        {
            return exceptions;
        }

        /// <summary>
        /// Shared by both Import overloads and filled by ReadData, so reading it is only meaningful
        /// after an Import call.
        /// </summary>
        Dictionary<string, List<ImportException>> exceptions = new Dictionary<string, List<ImportException>>();
        /// <summary>
        /// Clears the previous run's messages, opens the file read-only, then converts every
        /// matching sheet.
        /// </summary>
        public List<dynamic> Import(string fileNameAndPath, Dictionary<Type, Type> interfaceToConcreteTypes)
        {
            exceptions.Clear();

            var doc = LoadExcelFile(fileNameAndPath);

            return ReadData(doc.WorkbookPart, interfaceToConcreteTypes);
        }

        /// <summary>
        /// Same flow as the path overload; the stream must be readable by the Open XML SDK package
        /// loader.
        /// </summary>
        public List<dynamic> Import(Stream fileStream, Dictionary<Type, Type> interfaceToConcreteTypes)
        {
            exceptions.Clear();

            var doc = LoadExcelFile(fileStream);

            return ReadData(doc.WorkbookPart, interfaceToConcreteTypes);
        }

        private SpreadsheetDocument LoadExcelFile(string fileNameAndPath)
        {
            return SpreadsheetDocument.Open(fileNameAndPath, false);
        }

        private SpreadsheetDocument LoadExcelFile(Stream fileStream)
        {
            return SpreadsheetDocument.Open(fileStream, false);
        }

        private static Worksheet GetWorkSheetFromSheet(WorkbookPart workbookpart, Sheet sheet)
        {
            return ((WorksheetPart)workbookpart.GetPartById(sheet.Id)).Worksheet;
        }
        /// <summary>
        /// Maps each sheet's display name to its worksheet; ToDictionary would throw on a repeated
        /// name.
        /// </summary>
        private static Dictionary<string, Worksheet> GetNamedWorksheets(
                                              WorkbookPart workbookpart)
        {
            return workbookpart.Workbook.Sheets.Elements<Sheet>().Select(sheet =>
                       new KeyValuePair<string, Worksheet>(sheet.Name,
                                   GetWorkSheetFromSheet(workbookpart, sheet)))
                               .ToDictionary(kvp => kvp.Key, kvp => kvp.Value);
        }

        /// <summary>
        /// Converts a 1-based column number to letters; for 28, modulo (27 % 26) is 1 giving "B",
        /// dividend becomes (28 - 1) / 26 = 1, then modulo 0 gives "A", so the result is "AB". Zero
        /// or negative input returns an empty string.
        /// </summary>
        string GetExcelColumnName(int columnNumber)
        {
            int dividend = columnNumber;
            string columnName = String.Empty;
            int modulo;

            while (dividend > 0)
            {
                modulo = (dividend - 1) % 26;
                columnName = Convert.ToChar(65 + modulo).ToString() + columnName;
                dividend = (dividend - modulo) / 26;
            }

            return columnName;
        }

        private List<dynamic> ReadData(WorkbookPart workbookpart, Dictionary<Type, Type> interfaceToConcreteTypes)
        {
            var items = new List<dynamic>();
            var sheets = GetNamedWorksheets(workbookpart);
            // May be null when the workbook has no shared strings; GetCellValue then leaves
            // shared-string cells as their raw index text.
            var shareTablePart = workbookpart.GetPartsOfType<SharedStringTablePart>().FirstOrDefault();

            //Process of data driven by Interfaces
            var intTypes = interfaceToConcreteTypes.Select(q => q.Key).ToList();
            foreach (var intType in intTypes)
            {
                // Interfaces whose tab name has no matching sheet are skipped without any message.
                var tab = TypeToTabData.Extract(intType);
                if (sheets.ContainsKey(tab.DisplayName))
                {

                    Worksheet ws = sheets[tab.DisplayName];
                    SheetData sheetData = ws.GetFirstChild<SheetData>();

                    //FetchRows
                    var columnNameRow = sheetData.Elements<Row>().FirstOrDefault(r => r.RowIndex == ImportConstants.ColumnNameRow);
                    // Header cells with empty text are dropped so they cannot match a property.
                    var columnNameCells = columnNameRow.Elements<Cell>().Where(q => GetCellValue(q, shareTablePart) != "").ToList();

                    var columnNames = columnNameCells.Select(q => GetCellValue(q, shareTablePart)).ToList();
                    // Header text must be unique on the sheet, since ToDictionary throws on a
                    // duplicate key.
                    var columnNameCellLookup = columnNameCells.ToDictionary(q => GetCellValue(q, shareTablePart), q => q);

                    // Rows are taken after the divider row, and cells are addressed with each
                    // row's own index, so rows omitted from the sheet do not shift references.
                    var dataRows = sheetData.Elements<Row>().Where(q => q.RowIndex > ImportConstants.DataDividerRow).ToList();
                    // Values are written to the concrete type's properties, but attribute metadata
                    // is read from the interface property of the same name, so every concrete
                    // property matched by a header must also exist on the interface.
                    var concreteType = interfaceToConcreteTypes[intType];
                    var concreteTypeProperties = concreteType.GetProperties();
                    var intTypeProps = intType.GetProperties().ToDictionary(q => q.Name, q => q);

                    // Counts only rows that are kept, so it matches the position in the result for
                    // this interface, not the sheet row number.
                    var itemId = 0;
                    foreach (var dataRow in dataRows)
                    {
                        uint rowIndex = dataRow.RowIndex.Value;
                        var exceptionList = new List<ImportException>();
                        // The concrete type needs a public parameterless constructor.
                        var item = Activator.CreateInstance(concreteType);
                        var atLeastOneCellPopulated = false;
                        foreach (var info in concreteTypeProperties)
                        {
                            if (!info.PropertyType.IsEnum)
                            {
                                //Normal property
                                if (columnNameCellLookup.ContainsKey(info.Name))
                                {
                                    var columnNameCell = columnNameCellLookup[info.Name];
                                    string column = GetColumnFromReference(columnNameCell.CellReference); //ASSUMED DATA ROW DATA IS IN SAME COLUMN AS COLUMN NAME ROW DATA

                                    // The data cell is found by exact reference, e.g. header
                                    // column "C" and row 7 give "C7"; a missing cell yields null,
                                    // which SetItemValue treats as blank.
                                    Cell dataRowCell = dataRow.Elements<Cell>().Where(q => q.CellReference.Equals(column + rowIndex.ToString())).FirstOrDefault();
                                    var intProp = intTypeProps[info.Name];
                                    var maxLength = 0;
                                    // Attributes are matched by type name only, and the first
                                    // constructor argument is taken as the limit; 0 means no
                                    // limit.
                                    var maxCustomAttr = intProp.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("MaxLengthAttribute"));
                                    if (maxCustomAttr != null)
                                    {
                                        maxLength = (int)maxCustomAttr.ConstructorArguments[0].Value;
                                    }

                                    var forceUppercase = intProp.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("ForceUppercaseAttribute")) != null;
                                    var defaultValue = "";
                                    var defaultCustomAttr = intProp.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("DefaultValueAttribute"));
                                    if (defaultCustomAttr != null)
                                    {
                                        // The first constructor argument is cast to string, so a
                                        // non-string default would throw here.
                                        defaultValue = (string)defaultCustomAttr.ConstructorArguments[0].Value;
                                    }
                                    // Only a true result changes the flag; a later false never
                                    // resets it.
                                    if (SetItemValue(item, info, dataRowCell, shareTablePart, maxLength, exceptionList, intType, forceUppercase, defaultValue) && atLeastOneCellPopulated == false)
                                    {
                                        atLeastOneCellPopulated = true;
                                    }
                                }
                            }
                            else
                            {
                                //Enum property
                                var enumColumnNameCells = columnNameCells.Where(q => GetCellValue(q, shareTablePart).StartsWith(info.Name + ".")).ToList();
                                // Enum headers follow a "Property.Member" pattern, e.g.
                                // "Status.Active", one column per member.
                                if (enumColumnNameCells.Count != 0)
                                {

                                    // Builds this row's references under those headers, e.g. "D" +
                                    // 7 gives "D7".
                                    var references = enumColumnNameCells.Select(q => GetColumnFromReference(q.CellReference) + rowIndex.ToString()).ToList();

                                    // Boolean cells become "TRUE" in GetCellValue; text cells must
                                    // read exactly "TRUE" in upper case.
                                    var setValues = dataRow.Elements<Cell>().Where(q => references.Contains(q.CellReference)).Where(q=> GetCellValue(q, shareTablePart).Equals("TRUE")).ToList();

                                    // Exactly one TRUE column picks that member; zero or several
                                    // TRUE columns fall through to 0.
                                    if (setValues.Count == 1)
                                    {
                                        // Looks the header up in the column-name row.
                                        string referenceText = GetColumnFromReference(setValues[0].CellReference) + ImportConstants.ColumnNameRow.ToString();

                                        // Takes the text after the first dot of the header, e.g.
                                        // "Status.Active" gives "Active"; Enum.Parse is
                                        // case-sensitive and throws if no member has that name.
                                        string enumValue = columnNameCells.Where(q => q.CellReference.Equals(referenceText)).Select(q => GetCellValue(q, shareTablePart)).FirstOrDefault().Split('.')[1];
                                        info.SetValue(item, Enum.Parse(info.PropertyType, enumValue));
                                    }
                                    else
                                    {
                                        info.SetValue(item, 0);
                                    }

                                }
                            }
                        }


                        // Only rows with at least one non-blank string value are kept, which skips
                        // blank template rows; messages gathered for a skipped row are discarded
                        // with it.
                        if (atLeastOneCellPopulated)
                        {
                            //exceptions
                            if (exceptionList.Count() > 0)
                            {
                                // Add throws on an existing key, so keys rely on itemId rising
                                // within each interface.
                                exceptions.Add($"{intType.Name}|{itemId}", exceptionList);
                            }
                            itemId++;
                            items.Add(item);
                        }
                    }
                }

            }

            return items;
        }

        /// <summary>
        /// Converts one cell's text to the property type. It returns true only when a string
        /// property receives non-blank text, which is what ReadData uses to decide whether the row
        /// counts as populated.
        /// </summary>
        private bool SetItemValue(object item, PropertyInfo info, Cell cell, SharedStringTablePart sharedStringTablePart, int maxLength, List<ImportException> exceptionList, Type type, bool forceUppercase, string defaultValue)
        {
            var propType = info.PropertyType.ToString();
            // Unwraps Nullable<T> so, for example, an int? property is handled by the Int32 case.
            if (info.PropertyType.Name.Equals("Nullable`1"))
            {
                propType = Nullable.GetUnderlyingType(info.PropertyType).ToString();
            }
            var atLeastOneCellPopulated = false;
            var cellValue = cell != null ? GetCellValue(cell, sharedStringTablePart) : null;
            // A blank or missing cell gives string properties the default value or an empty
            // string; other types keep whatever the constructor set.
            if (string.IsNullOrWhiteSpace(cellValue))
            {
                if (propType.Equals("System.String"))
                {
                    if (!string.IsNullOrWhiteSpace(defaultValue))
                    {
                        info.SetValue(item, defaultValue);
                    }
                    else
                    {
                        info.SetValue(item, string.Empty);
                    }
                }
                return false;
            }


            // Property types without a case here are left unchanged and raise no message.
            switch (propType)
            {
                case "System.String":

                    cellValue = cellValue.Trim();
                    if (forceUppercase)
                    {
                        cellValue = cellValue.ToUpper();
                    }

                    atLeastOneCellPopulated = !string.IsNullOrWhiteSpace(cellValue);//atLeastOneCellPopulated checks for blank lines at bottom of template

                    // The length is checked before encoding, so the stored value can still grow
                    // past maxLength when characters such as "<" become "&lt;".
                    if (maxLength > 0 && cellValue.Length > maxLength)
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"You can only enter up to {maxLength} characters in this field."));
                        //Truncate
                        cellValue = cellValue.Substring(0, maxLength);
                    }

                    info.SetValue(item, Encode(cellValue));

                    break;
                case "System.Int32":
                    // Int32 and Int64 parsing uses the current culture.
                    if (Int32.TryParse(cellValue, out int ii))
                    {
                        info.SetValue(item, ii);
                    }
                    else
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid number."));
                    }
                    break;

                case "System.Int64":

                    if (Int64.TryParse(cellValue, out long ll))
                    {
                        info.SetValue(item, ll);
                    }
                    else
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid number."));
                    }
                    break;
                case "System.Boolean":
                    if (Boolean.TryParse(cellValue, out Boolean b))
                    {
                        info.SetValue(item, b);
                    }
                    else
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid value - true or false."));
                    }
                    break;
                case "System.Decimal":
                    // Parses with the invariant culture, allowing thousands separators, then
                    // rounds to two places away from zero, e.g. "1,234.565" becomes 1234.57.
                    if (decimal.TryParse(cellValue, NumberStyles.Number, CultureInfo.InvariantCulture, out decimal d))
                    {
                        info.SetValue(item, Decimal.Round(d, 2, MidpointRounding.AwayFromZero));
                    }
                    else
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid amount."));
                    }
                    break;
                case "System.DateTime":
                    try
                    {
                        DateTime effDateTime;
                        // Text dates are parsed with the current culture and the time part is
                        // dropped.
                        if (DateTime.TryParse(cellValue, out effDateTime))
                        {
                            info.SetValue(item, effDateTime.Date);
                        }
                        else
                        {
                            // Otherwise the text is read as an OLE Automation serial number, the
                            // form Excel stores dates in; long.Parse throws on a fractional serial
                            // such as "45000.5", and the catch turns that into a message.
                            var dt = DateTime.FromOADate(long.Parse(cellValue));
                            dt = dt.Date;

                            // Formats and re-parses in the invariant culture, which keeps the same
                            // calendar date.
                            if (DateTime.TryParse(dt.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, out effDateTime))
                            {
                                info.SetValue(item, effDateTime.Date);
                            }
                            else
                            {
                                exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid date."));
                            }
                        }
                    }
                    catch (Exception)
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid date."));
                    }

                    break;
                case "System.Guid":
                    // Malformed text is collected as a message for the row.
                    if (Guid.TryParse(cellValue, out Guid g))
                    {
                        info.SetValue(item, g);
                    }
                    else
                    {
                        exceptionList.Add(new ImportException(type.Name, info.Name, $"Please enter a valid value."));
                    }
                    break;
            }
            return atLeastOneCellPopulated;
        }

        /// <summary>
        /// Returns null for a null cell. It resolves shared-string cells by index, maps boolean
        /// cells "0" to "FALSE" and anything else to "TRUE", and returns raw inner text for all
        /// other cells, so numeric dates arrive as serial numbers.
        /// </summary>
        private string GetCellValue(Cell cell, SharedStringTablePart sharedStringTablePart)
        {
            string value = null;
            if (cell != null)
            {
                value = cell.InnerText;
                if (cell.DataType != null)
                {
                    if (cell.DataType.Value == CellValues.SharedString)
                    {
                        if (sharedStringTablePart != null)
                        {
                            // The cell's text is a zero-based index into the shared string table's
                            // items.
                            value = sharedStringTablePart.SharedStringTable.ElementAt(int.Parse(value)).InnerText;
                        }
                    }
                    else if (cell.DataType.Value == CellValues.Boolean)
                    {
                        if (value == "0")
                        {
                            value = "FALSE";
                        }
                        else
                        {
                            value = "TRUE";
                        }
                    }
                }

            }
            return value;
        }
        /// <summary>
        /// Keeps only the letters of a reference, e.g. "AB12" gives "AB".
        /// </summary>
        private string GetColumnFromReference(string columnReference)
        {
            return new string(columnReference.Where(char.IsLetter).ToArray());
        }

        private string Encode(string value)
        {
            // After HTML encoding, encoded comma, full stop and apostrophe are turned back into
            // plain characters, and every "&amp;" becomes "&", so ampersands end up unencoded
            // while angle brackets and quotes stay encoded.
            value = WebUtility.HtmlEncode(value);

            //Handle text that will have comma in display
            value = value.Replace("&#44;", ",");

            //Handle text that will have fullstop in display
            value = value.Replace("&#46;", ".");
            value = value.Replace("&#39;", "'");
            // Maps the numeric ampersand form to "&amp;" so the next replacement collapses both
            // forms to "&".
            value = value.Replace("&#38;", "&amp;");
            value = value.Replace("&amp;", "&");

            return value;
        }
    }
}
