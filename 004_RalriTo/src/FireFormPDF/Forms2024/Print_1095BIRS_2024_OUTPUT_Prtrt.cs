/*
 * Produces the portrait 1095-B PDF from the template embedded in this assembly, either as an
 * in-memory stream or as a print job through Render. Both public entry points filter the inputs to
 * IForm1095B items and convert each to a FieldData list. FillFormsData arranges those lists into
 * pages, and Generate applies each page to the template. PrintToPDF finishes through a temporary
 * file, while Print finishes through SaveToFiles and Render.PrintPdf.
 */
namespace FireFormPDF.Forms2024
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using FireFormCode;
    using FireFormInterfaces;


    /// <summary>
    /// Implements logic for printing form 1095B_Irs_2024 OUTPUT Prtrt.pdf
    /// </summary>
    [FormType("1095-B")]
    [FormYear(2024)]
    [Print("1095BIRS-2024-OUTPUT-Prtrt.pdf")]
    public class Print_1095BIRS_2024_OUTPUT_Prtrt : IPrint, IPhysicalPrint
    {
        /// <summary>
        /// Resource name used to load the portrait template from the executing assembly.
        /// </summary>
        public const string RESOURCE_NAME = "0012219e-ff34-442a-a99c-de3e50e4c15f";
        /// <summary>
        /// One form per page, so FillFormsData closes a page after every record.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;
        /// <summary>
        /// Returns just those items from the list that are applicable to this print instance
        /// </summary>
        /// <param name="objects"></param>
        /// <returns></returns>
        public List<IForm1095B> ExtractOperableItems(List<object> objects)
        {
            Type type = typeof(IForm1095B);
            // IsAssignableFrom on each element's runtime type keeps only objects implementing
            // IForm1095B.
            return objects.Where(q => type.IsAssignableFrom(q.GetType()))
                .Select(q => (IForm1095B)q)
                .ToList();
        }
        /// <summary>
        /// Takes in a list of forms, outputs a memory stream
        /// </summary>
        /// <param name="forms"></param>
        /// <param name="parameters"></param>
        /// <returns></returns>
        /// <exception cref="Exception"></exception>
        public System.IO.Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var operableForms = ExtractOperableItems(forms);
            // Thrown when the input holds no IForm1095B item at all.
            if (operableForms.Count == 0) {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> allForms = new();

            foreach (IForm1095B form in operableForms) {
                // Each record becomes one FieldData list, so allForms lines up with operableForms.
                allForms.Add((form as Form1095B).ToFieldData());
            }

            // The bool argument is true only for VariableForm; it picks how records are spread
            // over pages.
            List<List<FieldData>> totalForms = FillFormsData(allForms, FORMS_PER_PAGE, (parameters.FormKind == PrintParameters.FormKindEnum.VariableForm), parameters.DefaultData);

            // This logic creates a pdf based on the completed forms
            System.Reflection.Assembly assembly = System.Reflection.Assembly.GetExecutingAssembly();
            Stream stream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            // IsDraft and the MonochromeBWDraft check reach Generate as two separate flags.
            Generate generate = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.MonochromeBWDraft);
            foreach (var pageData in totalForms) {
                generate.ApplyDataToPage(pageData);
            }

            // Save needs a file path, so the PDF is written to a temp file, loaded into a
            // MemoryStream and the file removed.
            string tempFileName = System.IO.Path.GetTempFileName();
            generate.Save(tempFileName);
            MemoryStream memoryStream = new MemoryStream(System.IO.File.ReadAllBytes(tempFileName));
            // Rewinds so the caller reads from the first byte.
            memoryStream.Position = 0;
            System.IO.File.Delete(tempFileName);
            return memoryStream;
        }


        /// <summary>
        /// Prints a group of forms either to a printer or to the default PDF viewing device
        /// </summary>
        /// <param name="forms">An array of FormData records to be printed</param>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var operableForms = ExtractOperableItems(forms);
            if (operableForms.Count == 0) {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> allForms = new();

            foreach (IForm1095B form in operableForms) {
                allForms.Add((form as Form1095B).ToFieldData());
            }

            List<List<FieldData>> totalForms = FillFormsData(allForms, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.VariableForm, parameters.DefaultData);

            // This logic creates a pdf based on the completed forms
            System.Reflection.Assembly assembly = System.Reflection.Assembly.GetExecutingAssembly();
            Stream stream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate generate = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.MonochromeBWDraft);
            foreach (var pageData in totalForms) {
                generate.ApplyDataToPage(pageData);
            }

            // Render the PDF
            var filenames = generate.SaveToFiles();
            // Offsets for pre-printed stock go to Render unchanged.
            var renderer = new Render(filenames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            renderer.PrintPdf();
        }

        /// <summary>
        /// Returns one FieldData list per page. Any name containing '#' receives its slot number on
        /// the page as a suffix, and defaults are merged in.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage, List<FieldData> defaultData)
        {
            List<List<FieldData>> allForms = new();
            // Each record fills a whole page on its own, copied numberOfFormsPerPage times with
            // suffixes 1, 2 and so on.
            if (sameRecipientPerPage) {
                foreach (var fieldDataList in data) {
                    List<FieldData> oneItem = new();
                    for (var i = 1; i <= numberOfFormsPerPage; i++) {
                        foreach (var datum in fieldDataList) {
                            FieldData newData = datum.Clone();
                            // Renaming the clone leaves the caller's field lists unchanged.
                            if (newData.Name.Contains("#")) {
                                newData.Name = newData.Name + i.ToString();
                            }

                            oneItem.Add(newData);
                        }

                        if (defaultData.Count > 0) {
                            oneItem.AddRange(defaultData);
                        }
                    }

                    allForms.Add(oneItem);
                }
            }
            else {
                // Records are packed onto pages in order; formNo counts the slot used on the
                // current page.
                var formNo = 1;
                List<FieldData> oneForm = new();
                foreach (var fieldDataList in data) {
                    foreach (var datum in fieldDataList) {
                        FieldData newData = datum.Clone();
                        if (newData.Name.Contains("#")) {
                            newData.Name = newData.Name + formNo.ToString();
                        }

                        oneForm.Add(newData);
                    }

                    if (defaultData.Count > 0) {

                        // A default is matched to the slot by the end of its name, e.g. 'Box1' for
                        // slot 1.
                        var items = defaultData.Where(q => q.Name.EndsWith(formNo.ToString())).ToList();
                        oneForm.AddRange(items);
                    }

                    // A full page is stored and a new one started; setting formNo to 0 lets the
                    // increment below bring it back to 1.
                    if (formNo >= numberOfFormsPerPage) {
                        allForms.Add(oneForm);
                        formNo = 0;
                        oneForm = new();
                    }

                    formNo += 1;

                }

                // Any records left on an unfinished page are still output as a final page.
                if (oneForm.Count > 0) {
                    allForms.Add(oneForm);
                }
            }

            return allForms;
        }
    }
}
