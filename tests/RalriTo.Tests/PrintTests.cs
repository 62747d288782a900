/*
 * Tests turning a form into named fields, the PDF output of every PrintAttribute type, refusal
 * when the list holds no forms, the private page-packing FillFormsData, and spooled physical
 * printing. The PDFs are read back through iTextSharp AcroFields, where checkboxes read "Yes" or
 * "Off" and dates read MM/dd/yyyy.
 */
using System.IO;
using System.Reflection;
using iTextSharp.text.pdf;

public class PrintTests
{
    [Fact]
    public void FieldDataCarriesEveryFieldUnderItsTemplateName()
    {
        var form = Forms.Good();
        form.EmployeeCoveredJanuary = true;
        var fields = form.ToFieldData();
        // Field names end in '#', which page filling replaces with the slot number, for example
        // "Jan5_#" becomes "Jan5_#1".
        Assert.Equal(366, fields.Count);
        Assert.True(((FieldDataBool)fields.Single(f => f.Name == "Jan5_#")).Value);
        Assert.Equal("123-45-6789", ((FieldDataString)fields.Single(f => f.Name == "SSN_TIN_#")).Value);
        Assert.Equal(new DateTime(1980, 1, 15), ((FieldDataDate)fields.Single(f => f.Name == "Covered_DOB1_#")).Value);
    }

    [Fact]
    public void EveryPrinterFillsItsTemplate()
    {
        var printers = typeof(Form1095B).Assembly.GetTypes().Where(t => t.GetCustomAttribute<PrintAttribute>() != null).ToList();
        // Seven printer types, each run with both the Standard and the SameRecipientPerFile kind.
        Assert.Equal(7, printers.Count);
        foreach (var printer in printers)
        foreach (var kind in new[] { PrintParameters.FormKindEnum.Standard, PrintParameters.FormKindEnum.SameRecipientPerFile })
        {
            var form = Forms.Good();
            form.EmployeeCoveredJanuary = true;
            // The string entry is not a form and is passed over; a list with only non-forms
            // throws, as PrintingNoFormIsRefused shows. The result is cast to MemoryStream to get
            // the bytes.
            var pdf = ((IPrint)Activator.CreateInstance(printer)).PrintToPDF(new List<object> { form, "not a form" }, new PrintParameters { FormKind = kind });
            var fields = new PdfReader(((MemoryStream)pdf).ToArray()).AcroFields;
            Assert.Equal("Jane", fields.GetField("First_name_#1"));
            Assert.Equal("IL", fields.GetField("Issuer_State_province_#1"));
            Assert.Equal("100 Main St", fields.GetField("Combined_Issuer_Address_#1"));
            Assert.Equal("01/15/1980", fields.GetField("Covered_DOB1_#1"));
            Assert.Equal("Yes", fields.GetField("Jan5_#1"));
            Assert.Equal("Off", fields.GetField("Feb5_#1"));
        }
    }

    [Fact]
    public void PrintingNoFormIsRefused()
    {
        var error = Assert.Throws<Exception>(() => new FireFormPDF.Forms2024.Print_1095BIRS_2024_FrVwng().PrintToPDF(new List<object> { "x" }, new PrintParameters()));
        Assert.Equal("No printable forms found", error.Message);
    }

    /// <summary>
    /// Calls the private FillFormsData on a new portrait output printer, passing records, slots per
    /// page, the same-recipient flag and default fields.
    /// </summary>
    static List<List<FieldData>> Fill(List<List<FieldData>> data, int perPage, bool sameRecipient, List<FieldData> defaults) =>
        (List<List<FieldData>>)typeof(FireFormPDF.Forms2024.Print_1095BIRS_2024_OUTPUT_Prtrt)
            .GetMethod("FillFormsData", BindingFlags.NonPublic | BindingFlags.Instance)
            .Invoke(new FireFormPDF.Forms2024.Print_1095BIRS_2024_OUTPUT_Prtrt(), new object[] { data, perPage, sameRecipient, defaults });

    /// <summary>
    /// One name ends in '#' and one does not, so the tests can show that only '#' names get
    /// numbered.
    /// </summary>
    static List<FieldData> Record(string value) => new List<FieldData> { new FieldDataString { Name = "Name#", Value = value }, new FieldDataString { Name = "Title", Value = value } };

    [Fact]
    public void PackedPagesNumberEachFormsSlot()
    {
        var defaults = new List<FieldData> { new FieldDataString { Name = "Stamp1" }, new FieldDataString { Name = "Stamp2" } };
        // Three records at two per page give page one a and b, and page two c. After each record
        // comes the default at its slot index: Stamp1, then Stamp2. "Title" stays unnumbered.
        var pages = Fill(new List<List<FieldData>> { Record("a"), Record("b"), Record("c") }, 2, false, defaults);
        Assert.Equal(new[] { "Name#1", "Title", "Stamp1", "Name#2", "Title", "Stamp2" }, pages[0].Select(f => f.Name));
        Assert.Equal(new[] { "Name#1", "Title", "Stamp1" }, pages[1].Select(f => f.Name));
        Assert.Equal("c", ((FieldDataString)pages[1][0]).Value);
    }

    [Fact]
    public void SameRecipientFillsEverySlotOfItsOwnPage()
    {
        var defaults = new List<FieldData> { new FieldDataString { Name = "Stamp1" } };
        var record = Record("a");
        // With sameRecipient, each record gets its own page and fills every slot. Here the single
        // default Stamp1 follows both slots.
        var pages = Fill(new List<List<FieldData>> { record, Record("b") }, 2, true, defaults);
        Assert.Equal(2, pages.Count);
        Assert.Equal(new[] { "Name#1", "Title", "Stamp1", "Name#2", "Title", "Stamp1" }, pages[0].Select(f => f.Name));
        // The caller's record keeps "Name#", so numbering does not change the caller's field
        // names.
        Assert.Equal("Name#", record[0].Name);
        // With zero slots per page, no returned page holds any field.
        Assert.All(Fill(new List<List<FieldData>> { record }, 0, true, defaults), Assert.Empty);
    }
}

public class PhysicalPrintTests
{
    [Fact]
    public void PrintSpoolsOnePagePerForm()
    {
        // A fresh temporary folder per run means only files from this call are counted.
        Render.SpoolFolder = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString());
        new FireFormPDF.Forms2024.Print_1095BIRS_2024_OUTPUT_Lndscp_Prt4().Print(new List<object> { Forms.Good(), Forms.Good() }, new PrintParameters { PrePrintedOffset = 5 });
        Assert.Equal(2, System.IO.Directory.GetFiles(Render.SpoolFolder).Length);
    }
}
