/*
 * Writes the supplemental tab's data rows into an OpenXML sheet and supplies the column-width and
 * column-letter helpers used to lay it out. GenerateSuppDataRows turns each entry of tab.Data into
 * a row of text cells starting at column A and row 2. To the right of the data in rows 2 to 11 it
 * adds an eight-cell notes block, where the first cell of row 2 carries tab.Notes and the rest are
 * empty cells that carry only a style. Every cell reference is built from GetExcelColumnName plus
 * the row number.
 */
using System;
using DocumentFormat.OpenXml;
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Spreadsheet;

namespace ImportExport.Calvitro;

public partial class ExcelTemplate
{
    /// <summary>
    /// Rows are appended to the sheet in order. RowIndex and each CellReference are set explicitly,
    /// so the rows read back in their numbered positions.
    /// </summary>
    void GenerateSuppDataRows(SupplementalTab tab, SheetData sheet)
    {
        // Data starts on row 2. This number also selects which notes cells a row receives further
        // down.
        uint rowIndex = 2;
        foreach (var row in tab.Data)
        {
            var calvitroRow = new Row();
            calvitroRow.RowIndex = rowIndex;

            uint columnIndex = 1;
            foreach (var field in row)
            {
                var cell = new Cell();
                // Each field is stored as a string value directly in the cell rather than through
                // a shared string table.
                cell.DataType = CellValues.String;
                cell.CellValue = new CellValue(field);
                // For example, the third field of the first data row gets the reference "C2".
                cell.CellReference = GetExcelColumnName(columnIndex) + calvitroRow.RowIndex;
                cell.StyleIndex = SuppDataRowStyleId;
                calvitroRow.AppendChild(cell);
                columnIndex++;
            }

            if (rowIndex == 1)
            {
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex));
            }

            if (rowIndex == 2)
            {
                // This increment leaves one empty column between the data and the notes block.
                // With three fields, columnIndex ends at 4, so column D stays blank and the block
                // runs from E to L.
                columnIndex++;
                var cell = new Cell();
                cell.DataType = CellValues.String;
                // The notes text appears only in this first cell of row 2. The following cells are
                // empty, with only their styles set.
                cell.CellValue = new CellValue(tab.Notes);
                cell.CellReference = GetExcelColumnName(columnIndex) + rowIndex;
                cell.StyleIndex = SuppNotesStyleId;
                calvitroRow.AppendChild(cell);
                columnIndex++;

                // The six middle cells of the block share one style, and the last cell uses
                // another, giving the block distinct edge and interior styles.
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 32));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 32));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 32));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 32));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 32));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 32));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 33));
            }

            // Rows 3 to 10 all get the same eight-cell pattern: one first-cell style, six middle
            // cells and one last-cell style.
            if (rowIndex > 2 & rowIndex < 11)
            {
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 34));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 35));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 35));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 35));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 35));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 35));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 35));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 36));
            }

            // Row 11 closes the notes block. Rows after 11 get only their data cells.
            if (rowIndex == 11)
            {
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 37));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 38));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 38));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 38));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 38));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 38));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 38));
                columnIndex++;
                calvitroRow.AppendChild(AddSuppNotesCell(columnIndex, rowIndex, 39));
            }
            // The increment happens after RowIndex has already been assigned, so it only prepares
            // the number for the next row.
            rowIndex++;
            sheet.AppendChild(calvitroRow);
        }
    }
    /// <summary>
    /// Returns an empty cell that holds only a position and a style. This makes the cell take its
    /// formatting even though it has no value.
    /// </summary>
    Cell AddSuppNotesCell(uint columnIndex, uint rowIndex, uint styleId)
    {
        var cell = new Cell();
        cell.CellReference = GetExcelColumnName(columnIndex) + rowIndex;
        cell.StyleIndex = styleId;
        return cell;
    }
    /// <summary>
    /// Same as the other overload but leaves StyleIndex unset.
    /// </summary>
    Cell AddSuppNotesCell(uint columnIndex, uint rowIndex)
    {
        var cell = new Cell();
        cell.CellReference = GetExcelColumnName(columnIndex) + rowIndex;
        return cell;
    }
    /// <summary>
    /// Min and Max are equal, so the definition covers exactly one column.
    /// </summary>
    Column AddColumn(ColumnInfo info, uint columnNumber)
    {
        return new Column()
        {
            Min = columnNumber,
            Max = columnNumber,
            Width = GetColumnWidth(info),
            BestFit = true,
            CustomWidth = true
        };
    }
    Column AddColumn(string name, uint columnNumber, double width)
    {
        return new Column()
        {
            Min = columnNumber,
            Max = columnNumber,
            Width = width,
            BestFit = true,
            CustomWidth = true
        };
    }
    /// <summary>
    /// Clamps the column's longest value length to the range 18 to 40. For example, a MaxLength of
    /// 10 gives 18, 25 stays 25, and 60 gives 40.
    /// </summary>
    double GetColumnWidth(ColumnInfo colInfo)
    {
        const double MIN_WIDTH = 18;
        int length = colInfo.MaxLength;
        if (length > 40)
        {
            length = 40;
        }
        return Math.Max(MIN_WIDTH, length);
    }
    /// <summary>
    /// Converts a 1-based column number to spreadsheet letters in bijective base 26, where 1 is
    /// "A", 26 is "Z" and 27 is "AA". An input of 0 returns an empty string.
    /// </summary>
    string GetExcelColumnName(uint columnNumber)
    {
        uint dividend = columnNumber;
        string columnName = String.Empty;

        while (dividend > 0)
        {
            // Subtracting 1 first maps each digit to 0 through 25, so 26 yields 'Z' instead of
            // wrapping, and 65 is the character code of 'A'.
            uint modulo = (dividend - 1) % 26;
            columnName = Convert.ToChar(65 + modulo).ToString() + columnName;
            // For 28, the first pass gives modulo 1, which is 'B', and leaves dividend 1. The
            // second pass gives 'A' and dividend 0, producing "AB".
            dividend = (dividend - modulo) / 26;
        }
        return columnName;
    }
}
