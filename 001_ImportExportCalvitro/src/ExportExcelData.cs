/*
 * Exports a list of objects into an Excel workbook. The workbook is built from a template that has
 * one tab per data type. Export first groups the objects by a marker interface, or by their
 * concrete type. It has ExcelTemplate write the file, then reopens that file for writing and
 * appends one row per object under the template rows. WriteData reads each tab's header row to
 * learn which property belongs in each column. A header of the form Property.Member becomes a TRUE
 * flag that is set when an enum property equals that member. The template must exist on disk
 * before the file is loaded, so that order is fixed.
 */
using DocumentFormat.OpenXml;
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Spreadsheet;
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Reflection;

#nullable disable
namespace ImportExport.Calvitro
{
    public class ExportExcelData
    {
        public void Export(
      List<object> data,
      string fileNameAndPath,
      List<string> excluded,
      List<SupplementalTab> supplementalTabs)
        {
            // Gives one entry per distinct interface or concrete type, and each entry is both a
            // template tab and a pass in WriteData.
            List<Type> types = this.GetTypes(data);
            // Writes the template to the path, which LoadExcelFile then opens for editing.
            new ExcelTemplate().CreateTemplate(types, fileNameAndPath, excluded, supplementalTabs);
            SpreadsheetDocument spreadsheetDocument = this.LoadExcelFile(fileNameAndPath);
            this.WriteData(spreadsheetDocument.WorkbookPart, types, data);
            spreadsheetDocument.WorkbookPart.Workbook.Save();
            spreadsheetDocument.Dispose();
        }

        /// <summary>
        /// Uses the dictionary as a set to drop duplicates. Empty data yields no types, and a null
        /// element throws at GetType.
        /// </summary>
        private List<Type> GetTypes(List<object> data)
        {
            Dictionary<Type, Type> dictionary = new Dictionary<Type, Type>();
            foreach (object obj in data)
            {
                Type dataInterfaceType = this.GetDataInterfaceType(obj.GetType());
                if (!dictionary.ContainsKey(dataInterfaceType))
                    dictionary.Add(dataInterfaceType, dataInterfaceType);
            }
            return dictionary.Select(q => q.Key).ToList();
        }

        /// <summary>
        /// Matches the attribute by simple name only, so any attribute class called
        /// DataInterfaceAttribute counts whatever its namespace. For example, every class
        /// implementing a marked interface maps to that interface and so shares one tab.
        /// </summary>
        private Type GetDataInterfaceType(Type type)
        {
            Type interfaceType = type.GetInterfaces().FirstOrDefault(q => q.CustomAttributes.Where(r => r.AttributeType.Name.Equals("DataInterfaceAttribute")).Any());
            if (interfaceType != null)
                return interfaceType;
            return type;
        }

        private SpreadsheetDocument LoadExcelFile(string fileNameAndPath) => SpreadsheetDocument.Open(fileNameAndPath, true);

        /// <summary>
        /// Resolves the sheet's relationship id to its part; the cast throws if that part is not a
        /// worksheet.
        /// </summary>
        public static Worksheet GetWorkSheetFromSheet(
          WorkbookPart workbookpart,
          Sheet sheet)
        {
            return ((WorksheetPart)workbookpart.GetPartById(sheet.Id)).Worksheet;
        }

        /// <summary>
        /// Keys are the sheet names, so a duplicate name would make ToDictionary throw.
        /// </summary>
        public static Dictionary<string, Worksheet> GetNamedWorksheets(
          WorkbookPart workbookpart)
        {
            return workbookpart.Workbook.Sheets.Elements<Sheet>().Select(sheet => new KeyValuePair<string, Worksheet>(sheet.Name, ExportExcelData.GetWorkSheetFromSheet(workbookpart, sheet))).ToDictionary(kvp => kvp.Key, kvp => kvp.Value);
        }

        /// <summary>
        /// Converts to bijective base 26, where 1 is A. For 28: modulo 27 % 26 = 1 gives B, the
        /// dividend becomes (28 - 1) / 26 = 1, then modulo 0 gives A, so the result is AB. For 26:
        /// modulo 25 gives Z and the dividend becomes 0, so Z. Zero yields an empty string.
        /// </summary>
        private string GetExcelColumnName(uint columnNumber)
        {
            uint dividend = columnNumber;
            string excelColumnName = string.Empty;
            while (dividend > 0U)
            {
                uint modulo = (dividend - 1U) % 26U;
                excelColumnName = Convert.ToChar(65U + modulo).ToString() + excelColumnName;
                dividend = (dividend - modulo) / 26U;
            }
            return excelColumnName;
        }

        private void WriteData(WorkbookPart workbookpart, List<Type> types, List<object> data)
        {
            Dictionary<string, Worksheet> namedWorksheets = ExportExcelData.GetNamedWorksheets(workbookpart);
            foreach (Type type in types)
            {
                // IsInstanceOfType lets every concrete class that implements an interface type
                // land on that interface's tab.
                List<object> records = data.Where(q => type.IsInstanceOfType(q)).ToList();
                TabData tabData = TypeToTabData.Extract(type);
                // Throws KeyNotFoundException if the template has no sheet with this display name.
                SheetData sheetData = namedWorksheets[tabData.DisplayName].GetFirstChild<SheetData>();
                // Header cells in ColumnNameRow carry property names as their CellValue. If the
                // row or a cell's value is missing, this or the InnerText read below throws.
                List<Cell> headerCells = sheetData.Elements<Row>().FirstOrDefault(r => (uint)r.RowIndex == ImportConstants.ColumnNameRow).Elements<Cell>().ToList();
                // New rows start at DataStartRow and are appended after whatever rows the template
                // already holds.
                uint rowIndex = ImportConstants.DataStartRow;
                foreach (object record in records)
                {
                    Row row = new Row();
                    row.RowIndex = rowIndex;
                    uint columnNumber = 1;
                    foreach (Cell cell in headerCells)
                    {
                        bool isOptionColumn = false;
                        string propertyName = cell.CellValue.InnerText;
                        string enumMemberName = string.Empty;
                        // For example, Status.Active splits into property Status and enum member
                        // Active. Only the first two parts are used.
                        if (propertyName.Contains('.'))
                        {
                            string[] strArray = propertyName.Split('.');
                            propertyName = strArray[0];
                            enumMemberName = strArray[1];
                            isOptionColumn = true;
                        }
                        // Looks the property up on the runtime type, so properties of the concrete
                        // class resolve even when the tab is for an interface. Headers with no
                        // matching property write nothing.
                        PropertyInfo property = record.GetType().GetProperty(propertyName);
                        if (!(property == null))
                        {
                            Type propertyType = property.PropertyType;
                            object propertyValue = property.GetValue(record);
                            if (!isOptionColumn)
                            {
                                Cell dataCell = new Cell();
                                // A null value still gets a cell at its reference, just with no
                                // value or type.
                                if (propertyValue != null)
                                {
                                    dataCell.CellValue = new CellValue(this.ValueToString(propertyValue));
                                    dataCell.DataType = this.CellValueForType(propertyValue);
                                }
                                dataCell.CellReference = this.GetExcelColumnName(columnNumber) + row.RowIndex.ToString();
                                ++columnNumber;
                                row.AppendChild(dataCell);
                            }
                            else
                            {
                                // Compares the boxed members, so any enum, nullable or not, works and a
                                // null value selects nothing; an unknown member name throws.
                                bool isSelected = Equals(Enum.Parse(Nullable.GetUnderlyingType(propertyType) ?? propertyType, enumMemberName), propertyValue);
                                Cell dataCell = new Cell();
                                if (isSelected)
                                {
                                    dataCell.CellValue = new CellValue("TRUE");
                                    // The value here is an enum, whose type name matches no case
                                    // in CellValueForType, so the TRUE flag is stored as a string.
                                    dataCell.DataType = this.CellValueForType(propertyValue);
                                }
                                dataCell.CellReference = this.GetExcelColumnName(columnNumber) + row.RowIndex.ToString();
                                ++columnNumber;
                                row.AppendChild(dataCell);
                            }
                        }
                    }
                    sheetData.AppendChild(row);
                    ++rowIndex;
                }
            }
        }

        /// <summary>
        /// Switches on Type.Name, so only Int32, Int64 and Decimal become numbers. Everything else
        /// is stored as text, including booleans written as TRUE or FALSE and dates written as
        /// short date strings.
        /// </summary>
        private CellValues CellValueForType(object obj)
        {
            CellValues cellValues = CellValues.String;
            switch (obj.GetType().Name)
            {
                case "Int32":
                    cellValues = CellValues.Number;
                    break;
                case "Int64":
                    cellValues = CellValues.Number;
                    break;
                case "Boolean":
                    cellValues = CellValues.String;
                    break;
                case "Decimal":
                    cellValues = CellValues.Number;
                    break;
                case "DateTime":
                    cellValues = CellValues.String;
                    break;
                case "String":
                    cellValues = CellValues.String;
                    break;
            }
            return cellValues;
        }

        /// <summary>
        /// Unlisted types, including enums and doubles, yield an empty string. Decimal is written
        /// invariant; DateTime follows the current culture, so its text differs by machine locale.
        /// </summary>
        private string ValueToString(object obj)
        {
            string str = string.Empty;
            switch (obj.GetType().Name)
            {
                case "Int32":
                    str = ((int)obj).ToString();
                    break;
                case "Int64":
                    str = ((long)obj).ToString();
                    break;
                case "Boolean":
                    // Writes upper-case text, the same form the option columns use for a selected
                    // member.
                    str = !(bool)obj ? "FALSE" : "TRUE";
                    break;
                case "Decimal":
                    str = ((Decimal)obj).ToString(CultureInfo.InvariantCulture);
                    break;
                case "DateTime":
                    str = ((DateTime)obj).ToShortDateString();
                    break;
                case "Guid":
                    // Guid.ToString gives the default hyphenated format.
                    str = obj.ToString();
                    break;
                case "String":
                    str = (string)obj;
                    break;
            }
            return str;
        }
    }
}
