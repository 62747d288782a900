// Stand-in for the FireForm host SDK (FireFormPDF): field data, the PDF filler (iTextSharp.LGPLv2.Core) and the printer.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using iTextSharp.text;
using iTextSharp.text.pdf;

namespace FireFormPDF
{
    public abstract class FieldData
    {
        public string Name { get; set; }
        public FieldData Clone() => (FieldData)MemberwiseClone();
    }
    public class FieldDataString : FieldData { public string Value { get; set; } }
    public class FieldDataBool : FieldData { public bool? Value { get; set; } }
    public class FieldDataDate : FieldData { public DateTime? Value { get; set; } }

    /// <summary>Fills a copy of the template per page; later pages' fields get "_p{n}" so each page keeps its own values.</summary>
    public class Generate
    {
        private readonly byte[] _template;
        private readonly bool _isDraft;
        private readonly bool _monochrome;
        private readonly List<byte[]> _pages = new List<byte[]>();

        public Generate(Stream template, bool isDraft, bool monochrome)
        {
            var buffer = new MemoryStream();
            template.CopyTo(buffer);
            _template = buffer.ToArray();
            _isDraft = isDraft;
            _monochrome = monochrome;
        }

        public void ApplyDataToPage(List<FieldData> data)
        {
            var reader = new PdfReader(_template);
            var output = new MemoryStream();
            var stamper = new PdfStamper(reader, output);
            var fields = stamper.AcroFields;
            foreach (var datum in data.Where(d => fields.GetField(d.Name) != null))
            {
                var value = datum switch
                {
                    FieldDataString s => s.Value ?? "",
                    FieldDataDate d => d.Value?.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) ?? "",
                    FieldDataBool b => b.Value == true ? fields.GetAppearanceStates(datum.Name).First(v => v != "Off") : "Off",
                    _ => throw new ArgumentException(datum.GetType().Name)
                };
                fields.SetField(datum.Name, value);
            }
            if (_pages.Count > 0)
                foreach (var name in fields.Fields.Keys.ToList()) fields.RenameField(name, name + "_p" + (_pages.Count + 1));
            if (_isDraft)
            {
                var font = BaseFont.CreateFont(BaseFont.HELVETICA_BOLD, BaseFont.WINANSI, false);
                for (var page = 1; page <= reader.NumberOfPages; page++)
                {
                    var size = reader.GetPageSize(page);
                    var content = stamper.GetOverContent(page);
                    content.BeginText();
                    content.SetFontAndSize(font, 72);
                    if (_monochrome) content.SetGrayFill(0.6f); else content.SetRgbColorFill(220, 0, 0);
                    content.ShowTextAligned(Element.ALIGN_CENTER, "DRAFT", size.Width / 2, size.Height / 2, 45);
                    content.EndText();
                }
            }
            stamper.Close();
            _pages.Add(output.ToArray());
        }

        public void Save(string path) => Write(path, _pages);

        public List<string> SaveToFiles() => _pages.Select(page =>
        {
            var path = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".pdf");
            Write(path, new List<byte[]> { page });
            return path;
        }).ToList();

        private static void Write(string path, List<byte[]> pages)
        {
            using var file = File.Create(path);
            var copy = new PdfCopyFields(file);
            foreach (var page in pages) copy.AddDocument(new PdfReader(page));
            copy.Close();
        }
    }

    /// <summary>The printer: each file, its fields flattened, is laid on the spool folder's paper, shifted by offset points and scaled by sizeOffset percent.</summary>
    public class Render
    {
        public static string SpoolFolder = Path.Combine(Path.GetTempPath(), "FireFormPrinter");
        private readonly List<string> _files;
        private readonly float _offset;
        private readonly float _sizeOffset;

        public Render(List<string> files, float offset, float sizeOffset)
        {
            _files = files;
            _offset = offset;
            _sizeOffset = sizeOffset;
        }

        public void PrintPdf()
        {
            Directory.CreateDirectory(SpoolFolder);
            var scale = 1 + _sizeOffset / 100;
            foreach (var file in _files)
            {
                var flattened = new MemoryStream();
                var stamper = new PdfStamper(new PdfReader(file), flattened) { FormFlattening = true };
                stamper.Close();
                var reader = new PdfReader(flattened.ToArray());
                var document = new Document(reader.GetPageSize(1));
                using var output = File.Create(Path.Combine(SpoolFolder, Path.GetFileName(file)));
                var writer = PdfWriter.GetInstance(document, output);
                document.Open();
                for (var page = 1; page <= reader.NumberOfPages; page++)
                {
                    document.NewPage();
                    writer.DirectContent.AddTemplate(writer.GetImportedPage(reader, page), scale, 0, 0, scale, _offset, _offset);
                }
                document.Close();
            }
        }
    }
}
