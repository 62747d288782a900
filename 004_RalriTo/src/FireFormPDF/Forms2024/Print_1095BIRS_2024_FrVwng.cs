/*
 * Fills a 1095-B PDF template, read from an embedded resource, with field data from each form
 * object, and either returns the result as an in-memory PDF or sends it to a printer. The
 * attributes tie the class to its template file name, form type 1095-B and year 2024. Both entry
 * points run the same pipeline: keep the IForm1095B inputs, turn each into a FieldData list, group
 * the lists into pages with FillFormsData, then apply each page to one Generate instance in order.
 * No state is kept between calls.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Dynamic;
using System.IO;
using System.Xml.Serialization;
using Microsoft.Win32.SafeHandles;

namespace FireFormPDF.Forms2024
{
    [FireFormInterfaces.Print("1095BIRS-2024-FrVwng.pdf")]
    [FireFormInterfaces.FormType("1095-B")]
    [FireFormInterfaces.FormYear(2024)]

    public class Print_1095BIRS_2024_FrVwng : FireFormInterfaces.IPrint, FireFormInterfaces.IPhysicalPrint
    {
        /// <summary>
        /// Manifest resource name of the template that both entry points open;
        /// GetManifestResourceStream returns null if no embedded resource has exactly this name.
        /// </summary>
        public const string RESOURCE_NAME = "e74c9ba3-c34a-4144-b88c-703c98996f29";

        /// <summary>
        /// Slot count per template page, passed to FillFormsData; at 1, every form gets its own
        /// page and its "#" fields gain the suffix 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;


        /// <summary>
        /// Keeps, in input order, the entries whose runtime type implements IForm1095B and silently
        /// drops the rest; every entry must be non-null because GetType is called on it.
        /// </summary>
        public List<IForm1095B> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IForm1095B);
            return objects.Where(q => type.IsAssignableFrom(q.GetType()))
                .Select(q => (IForm1095B)q).ToList();
        }

        public Stream PrintToPDF(List<Object> forms, PrintParameters parameters)
        {
            var printableForms = ExtractOperableItems(forms);
            // Input with no IForm1095B entries is rejected here, before the template is opened.
            if (printableForms.Count == 0)
			                                                {
                throw new Exception("No printable forms found");
            }


            List<List<FieldData>> allFormsData = new List<List<FieldData>>();

            foreach (var form in printableForms)
            {
                // Each form must be a concrete Form1095B to supply its fields through ToFieldData;
                // the ! operator adds no runtime check.
                allFormsData.Add((form as Form1095B)!.ToFieldData());
            }

            // SameRecipientPerFile repeats each form across all slots of its own page; any other
            // FormKind packs consecutive forms into slots.
            var filledData = FillFormsData(allFormsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerFile, parameters.DefaultData);


            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(RESOURCE_NAME);


            // The last argument is true only for the VisibleForVision print type.
            var generate = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.VisibleForVision);
            foreach (var pageData in filledData)
            {
                generate.ApplyDataToPage(pageData);
            }


            // Save takes a path, so the PDF goes through a temp file before it is read into
            // memory.
            var tempFileName = Path.GetTempFileName();
            // Save the PDF to the temporary file
            generate.Save(tempFileName);

            // open the file and copy it to a memory stream
            var memoryStream = new MemoryStream(File.ReadAllBytes(tempFileName));
            memoryStream.Position = 0;
            // The temp file is deleted only after its bytes are copied, and the caller reads the
            // stream from its start.
            File.Delete(tempFileName);

            return memoryStream;
        }

        /// <summary>
        /// Prepares the pages exactly as PrintToPDF does, but sends the output to printing and
        /// returns nothing.
        /// </summary>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var printableForms = ExtractOperableItems(forms);
            if (printableForms.Count == 0)
			                                                {
                throw new Exception("No printable forms found");
            }


            List<List<FieldData>> allFormsData = new List<List<FieldData>>();

            foreach (var form in printableForms)
            {
                allFormsData.Add((form as Form1095B)!.ToFieldData());
            }

            var filledData = FillFormsData(allFormsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerFile, parameters.DefaultData);


            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(RESOURCE_NAME);


            var generate = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.VisibleForVision);
            foreach (var pageData in filledData)
            {
                generate.ApplyDataToPage(pageData);
            }

            // save the file into multiple files, so we can print them
            var FileList = generate.SaveToFiles();

            //  now print those files
            var renderer = new Render(FileList, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            // Printing uses the files from SaveToFiles, with the pre-printed position and size
            // offsets from the parameters.
            renderer.PrintPdf();
        }


        /// <summary>
        /// Clones every field and appends the slot number to names containing "#", so each slot on
        /// a page fills distinct template fields while the input lists stay unchanged.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage,
            bool sameRecipientPerPage, List<FieldData> defaultData)
        {
            var result = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach (var fieldDataList in data)
                {
                    var tempList = new List<FieldData>();
                    // Copies the same form into slots 1 to numberOfFormsPerPage and adds all
                    // default fields after each copy.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var field in fieldDataList)
                        {
                            var tempField = field.Clone();
                            if (tempField.Name.Contains("#"))
                            {
                                tempField.Name = tempField.Name + i.ToString();
                            }

                            tempList.Add(tempField);
                        }

                        if (defaultData.Count > 0) tempList.AddRange(defaultData);
                    }

                    result.Add(tempList);
                }
            }
            else
            {
                // formNo is the slot that the next form fills, counting from 1.
                var formNo = 1;
                var tempList = new List<FieldData>();
                foreach (var fieldDataList in data)
                {
                    foreach (var field in fieldDataList)
                    {
                        var tempField = field.Clone();
                        if (tempField.Name.Contains("#"))
                        {
                            // Example: "Name#" placed in slot 1 becomes "Name#1".
                            tempField.Name = tempField.Name + formNo.ToString();
                        }

                        tempList.Add(tempField);
                    }

                    if (defaultData.Count > 0)
                    {
                        // Only defaults whose names end in the slot number are added: in slot 1,
                        // "X1" is kept and "X2" is not, but "X11" also matches.
                        var fDataNew = defaultData.Where(q => q.Name.EndsWith(formNo.ToString())).ToList();
                        tempList.AddRange(fDataNew);
                    }

                    // A full page is flushed and formNo is set to 0, so the increment below makes
                    // it 1. With 3 forms at 2 per page, forms one and two fill slots 1 and 2, and
                    // form three starts page two in slot 1.
                    if (formNo >= numberOfFormsPerPage)
                    {
                        result.Add(tempList);
                        formNo = 0;
                        tempList = new List<FieldData>();
                    }

                    formNo++;
                }

                // Flushes a partly filled last page; with one form per page the list is always
                // empty here.
                if (tempList.Count > 0)
                {
                    result.Add(tempList);
                }
            }

            return result;
        }
    }


}
