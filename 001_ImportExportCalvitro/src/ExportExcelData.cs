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
        /// <summary>
        /// Builds the template first, then reopens the same file to append rows; the file is
        /// overwritten by the template step before any data is written.
        /// </summary>
        public void Export(
      List<object> data,
      string fileNameAndPath,
      List<string> excluded,
      List<SupplementalTab> supplementalTabs)
        {
            // Each distinct data interface becomes one tab, so records of different classes
            // sharing an interface land on the same tab.
            List<Type> types = this.GetTypes(data);
            new ExcelTemplate().CreateTemplate(types, fileNameAndPath, excluded, supplementalTabs);
            SpreadsheetDocument spreadsheetDocument = this.LoadExcelFile(fileNameAndPath);
            this.WriteData(spreadsheetDocument.WorkbookPart, types, data);
            spreadsheetDocument.WorkbookPart.Workbook.Save();
            spreadsheetDocument.Dispose();
        }

        private List<Type> GetTypes(List<object> data)
        {
            Dictionary<Type, Type> dictionary = new Dictionary<Type, Type>();
            foreach (object obj in data)
            {
                // A null entry in data throws here, since GetType is called on it.
                Type dataInterfaceType = this.GetDataInterfaceType(obj.GetType());
                if (!dictionary.ContainsKey(dataInterfaceType))
                    dictionary.Add(dataInterfaceType, dataInterfaceType);
            }
            return dictionary.Select<KeyValuePair<Type, Type>, Type>(q => q.Key).ToList<Type>();
        }

        /// <summary>
        /// Picks the first interface carrying an attribute named DataInterfaceAttribute, matched by
        /// name only; a class with no such interface is its own tab type.
        /// </summary>
        private Type GetDataInterfaceType(Type type)
        {
            Type dataInterfaceType = type;
            Type interfaceType = type.GetInterfaces().FirstOrDefault<Type>(q => q.CustomAttributes.Where<CustomAttributeData>(r => r.AttributeType.Name.Equals("DataInterfaceAttribute")).Any<CustomAttributeData>());
            if (interfaceType != null)
                return interfaceType;
            return dataInterfaceType;
        }

        private SpreadsheetDocument LoadExcelFile(string fileNameAndPath) => SpreadsheetDocument.Open(fileNameAndPath, true);

        public static Worksheet GetWorkSheetFromSheet(
          WorkbookPart workbookpart,
          Sheet sheet)
        {
            return ((WorksheetPart)workbookpart.GetPartById(sheet.Id)).Worksheet;
        }

        public static Dictionary<string, Worksheet> GetNamedWorksheets(
          WorkbookPart workbookpart)
        {
            return workbookpart.Workbook.Sheets.Elements<Sheet>().Select<Sheet, KeyValuePair<string, Worksheet>>(sheet => new KeyValuePair<string, Worksheet>(sheet.Name, ExportExcelData.GetWorkSheetFromSheet(workbookpart, sheet))).ToDictionary<KeyValuePair<string, Worksheet>, string, Worksheet>(kvp => kvp.Key, kvp => kvp.Value);
        }

        /// <summary>
        /// Converts a 1-based column number to letters, e.g. 1 gives A, 26 gives Z, 28 gives AB.
        /// Zero returns an empty string.
        /// </summary>
        private string GetExcelColumnName(uint columnNumber)
        {
            uint num1 = columnNumber;
            string excelColumnName = string.Empty;
            while (num1 > 0U)
            {
                uint num2 = (num1 - 1U) % 26U;
                excelColumnName = Convert.ToChar(65U + num2).ToString() + excelColumnName;
                // Subtracting the remainder before dividing keeps 26 at Z instead of rolling to A
                // plus a carry.
                num1 = (num1 - num2) / 26U;
            }
            return excelColumnName;
        }

        private void WriteData(WorkbookPart workbookpart, List<Type> types, List<object> data)
        {
            Dictionary<string, Worksheet> namedWorksheets = ExportExcelData.GetNamedWorksheets(workbookpart);
            foreach (Type type1 in types)
            {
                Type type = type1;
                List<object> list1 = data.Where<object>(q => type.IsInstanceOfType(q)).ToList<object>();
                TabData tabData = TypeToTabData.Extract(type);
                // Throws if the template has no tab whose name equals the type's display name.
                SheetData firstChild = namedWorksheets[tabData.DisplayName].GetFirstChild<SheetData>();
                // Header cells in the column-name row hold property names; their order sets column
                // order. A missing header row throws here.
                List<Cell> list2 = firstChild.Elements<Row>().FirstOrDefault<Row>(r => (uint)r.RowIndex == ImportConstants.ColumnNameRow).Elements<Cell>().ToList<Cell>();
                uint num = ImportConstants.DataStartRow;
                foreach (object obj in list1)
                {
                    Row row = new Row();
                    row.RowIndex = num;
                    uint columnNumber = 1;
                    foreach (Cell cell in list2)
                    {
                        bool flag = false;
                        string str1 = cell.CellValue.InnerText;
                        string str2 = string.Empty;
                        // A header like Name.Value marks an option column: the part after the dot
                        // is an enum member, and the cell reads TRUE only when the property holds
                        // that member.
                        if (str1.Contains('.'))
                        {
                            string[] strArray = str1.Split('.');
                            str1 = strArray[0];
                            str2 = strArray[1];
                            flag = true;
                        }
                        PropertyInfo property = obj.GetType().GetProperty(str1);
                        // Headers with no matching property are skipped without advancing
                        // columnNumber, so later cells shift left of their header.
                        if (!(property == null))
                        {
                            Type type2 = property.PropertyType;
                            object obj1 = property.GetValue(obj);
                            if (!flag)
                            {
                                Cell cell1 = new Cell();
                                // A null value still writes an empty cell so the column position
                                // is kept.
                                if (obj1 != null)
                                {
                                    cell1.CellValue = new CellValue(this.ValueToString(obj1));
                                    cell1.DataType = this.CellValueForType(obj1);
                                }
                                cell1.CellReference = this.GetExcelColumnName(columnNumber) + row.RowIndex.ToString();
                                ++columnNumber;
                                row.AppendChild<Cell>(cell1);
                            }
                            else
                            {
                                // Compares as int, so the property must be an int-backed enum; a
                                // null value or an unknown member name throws.
                                bool flag1 = (int)Enum.Parse(type2, str2) == (int)obj1;
                                Cell cell1 = new Cell();
                                if (flag1)
                                {
                                    cell1.CellValue = new CellValue("TRUE");
                                    // The type passed is the enum, which maps to String, so TRUE
                                    // is stored as text.
                                    cell1.DataType = this.CellValueForType(obj1);
                                }
                                cell1.CellReference = this.GetExcelColumnName(columnNumber) + row.RowIndex.ToString();
                                ++columnNumber;
                                row.AppendChild<Cell>(cell1);
                            }
                        }
                    }
                    firstChild.AppendChild<Row>(row);
                    ++num;
                }
            }
        }

        /// <summary>
        /// Types not listed fall back to String; Boolean and DateTime are stored as text, not
        /// native cell types.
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
        /// Unlisted types, including enums and doubles, yield an empty string. Decimal and DateTime
        /// follow the current culture, so output differs by machine locale.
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
                    str = !(bool)obj ? "FALSE" : "TRUE";
                    break;
                case "Decimal":
                    str = ((Decimal)obj).ToString(CultureInfo.CurrentCulture);
                    break;
                case "DateTime":
                    str = ((DateTime)obj).ToShortDateString();
                    break;
                case "Guid":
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
