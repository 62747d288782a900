/*
 * Builds the workbook stylesheet by listing fonts, fills and borders, then a 40-entry cell format
 * table whose entries combine one font, one fill and one border by index. The style id constants
 * index into that table, so each must stay below 40. The notes box uses nine consecutive ids
 * starting at SuppNotesStyleId, one for each position of a 3×3 frame.
 */
using DocumentFormat.OpenXml.Spreadsheet;

namespace ImportExport.Calvitro
{
    public partial class ExcelTemplate
    {
        /// <summary>
        /// Cell formats at the indexes the template uses (2 divider, 4 key row, 13 example, 17/19 supplemental
        /// data/header, 26/28 required/plain label, 31-39 notes box); the other indexes keep the default format.
        /// </summary>
        private Stylesheet GenerateStylesheet()
        {
            // Font indexes: 0 plain, 1 bold, 2 italic and coloured, 3 bold and coloured.
            var fonts = new Fonts(
                StyleFont(null, null, null),
                StyleFont(new Bold(), null, null),
                StyleFont(null, new Italic(), "FF808080"),
                StyleFont(new Bold(), null, "FFC00000"));
            // Indexes 0 and 1 hold the None and Gray125 patterns that spreadsheets reserve, so
            // solid fills start at index 2.
            var fills = new Fills(
                new Fill(new PatternFill { PatternType = PatternValues.None }),
                new Fill(new PatternFill { PatternType = PatternValues.Gray125 }),
                SolidFill("FFD9D9D9"),
                SolidFill("FFFFFF00"),
                SolidFill("FFDDEBF7"),
                SolidFill("FFFFF2CC"));
            // 0 none, 1 all sides, 2-9 the notes box edges: top-left, top, top-right, left, right, bottom-left, bottom, bottom-right.
            var borders = new Borders(
                Box(false, false, false, false), Box(true, true, true, true),
                Box(true, false, true, false), Box(false, false, true, false), Box(false, true, true, false),
                Box(true, false, false, false), Box(false, true, false, false),
                Box(true, false, false, true), Box(false, false, false, true), Box(false, true, false, true));

            // Every slot starts as the plain format (font 0, fill 0, border 0), so ids that are
            // not assigned below still resolve.
            var xfs = Enumerable.Range(0, 40).Select(_ => Xf(0, 0, 0)).ToArray();
            xfs[DataDividerRowStyleId] = Xf(1, 3, 1);
            xfs[DataColumnRowStyleId] = Xf(1, 2, 1);
            xfs[ExampleDataRowStyleId] = Xf(2, 0, 1);
            xfs[SuppDataRowStyleId] = Xf(0, 0, 1);
            xfs[SuppDataHeaderStyleId] = Xf(1, 4, 1);
            xfs[FriendlyNameRequiredStyleId] = Xf(3, 0, 1);
            xfs[FriendlyNameStyleId] = Xf(1, 0, 1);
            // Maps frame position i to a border index. For example, i=0 gives 2 (top-left), i=4
            // gives 0 (the interior, no border) and i=8 gives 9 (bottom-right).
            uint[] box = { 2, 3, 4, 5, 0, 6, 7, 8, 9 };
            for (var i = 0; i < box.Length; i++)
            {
                xfs[SuppNotesStyleId + i] = Xf(0, 5, box[i]);
            }
            // Only the first notes cell, the one that holds the text, wraps and aligns to the top.
            xfs[SuppNotesStyleId].Append(new Alignment { WrapText = true, Vertical = VerticalAlignmentValues.Top });

            // The children follow the schema order: fonts, fills, borders, style formats, cell
            // formats, then cell styles.
            return new Stylesheet(
                fonts, fills, borders,
                new CellStyleFormats(new CellFormat { FontId = 0, FillId = 0, BorderId = 0 }),
                new CellFormats(xfs),
                new CellStyles(new CellStyle { Name = "Normal", FormatId = 0, BuiltinId = 0 }));
        }

        private static Font StyleFont(Bold bold, Italic italic, string rgb)
        {
            // A null rgb leaves Color unset, so the default text colour applies.
            return new Font { Bold = bold, Italic = italic, FontSize = new FontSize { Val = 11 }, Color = rgb == null ? null : new Color { Rgb = rgb }, FontName = new FontName { Val = "Calibri" } };
        }

        private static Fill SolidFill(string rgb)
        {
            return new Fill(new PatternFill(new ForegroundColor { Rgb = rgb }) { PatternType = PatternValues.Solid });
        }

        private static Border Box(bool left, bool right, bool top, bool bottom)
        {
            return new Border(Side<LeftBorder>(left), Side<RightBorder>(right), Side<TopBorder>(top), Side<BottomBorder>(bottom), new DiagonalBorder());
        }

        private static T Side<T>(bool on) where T : BorderPropertiesType, new()
        {
            // Sides that are off are still emitted as empty elements, keeping the left, right,
            // top, bottom, diagonal sequence complete.
            return on ? new T { Style = BorderStyleValues.Thin } : new T();
        }

        private static CellFormat Xf(uint font, uint fill, uint border)
        {
            // The Apply flags make the chosen font, fill and border take effect over the Normal
            // style.
            return new CellFormat { FontId = font, FillId = fill, BorderId = border, FormatId = 0, ApplyFont = true, ApplyFill = true, ApplyBorder = true };
        }
    }
}
