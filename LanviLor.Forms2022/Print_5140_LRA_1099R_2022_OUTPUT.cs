/*
 * Fills an embedded PDF template with 1099-R records, two form slots to a page, and either returns
 * the result as an in-memory PDF or prints it. PrintToPDF and Print share one pipeline:
 * ExtractOperableItems filters the inputs, each record becomes a FieldData list, FillFormsData
 * packs those lists into pages, and the pages are applied to a Generate instance in order. Only
 * the final step differs: one saved file read back into memory, or split files handed to Render
 * with the pre-printed offsets.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
    [FormType("1099-R")]
    [FormYear(2022)]
    [Print("5140_LRA-1099R-2022-OUTPUT.pdf")]
    public class Print_5140_LRA_1099R_2022_OUTPUT: IPrint
    {
        /// <summary>
        /// Manifest resource name of the template read by both output paths;
        /// GetManifestResourceStream returns null if nothing is embedded under it.
        /// </summary>
        public const string RESOURCE_NAME = "93afbc42-89f3-44b7-bc4f-5e1e5e7cf2da";
        /// <summary>
        /// Two slots per page, so FillFormsData appends 1 or 2 to each field name containing "#".
        /// </summary>
        public const int FORMS_PER_PAGE = 2;

        public List<I_1099_R> ExtractOperableItems(List<object> objects)
        {
            var cType = typeof(I_1099_R);
            // Filters by runtime type, preserving order; a null entry makes GetType throw.
            var filteredObjects = objects.Where(q => cType.IsAssignableFrom(q.GetType()))
                                .Select(q => (I_1099_R)q).ToList();
            return filteredObjects;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var filteredObjects = ExtractOperableItems(forms);

            if (filteredObjects.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> fieldDataForPages = new List<List<FieldData>>();
            // Passed to FillFormsData as sameRecipientPerPage: RECEPIENT repeats one record on
            // both slots, anything else pairs consecutive records.
            var forClient = parameters.FormKind == PrintParameters.FormKindEnum.RECEPIENT;

            foreach (I_1099_R item in filteredObjects)
            {
                // A non-_1099_R implementation of I_1099_R yields null here and ToFieldData
                // throws, so inputs must be _1099_R instances.
                var form = item as _1099_R;
                fieldDataForPages.Add(form.ToFieldData());
            }

            var newData = FillFormsData(fieldDataForPages, FORMS_PER_PAGE, forClient);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resource = assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FILL);

            foreach (List<FieldData> page in newData)
            {
                generator.ApplyDataToPage(page);
            }

            // The generated PDF goes to a fresh temp file, is copied into memory, and the file is
            // deleted before the stream is returned.
            var tmpFile = Path.GetTempFileName();
            generator.Save(tmpFile);
            var ms = new MemoryStream(File.ReadAllBytes(tmpFile));
            ms.Position = 0;
            File.Delete(tmpFile);
            return ms;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var filteredObjects = ExtractOperableItems(forms);

			if (filteredObjects.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> fieldDataForPages = new List<List<FieldData>>();
            var forClient = parameters.FormKind == PrintParameters.FormKindEnum.RECEPIENT;

            foreach (I_1099_R item in filteredObjects)
            {
                var form = item as _1099_R;
                fieldDataForPages.Add(form.ToFieldData());
            }

            var newData = FillFormsData(fieldDataForPages, FORMS_PER_PAGE, forClient);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resource = assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FILL);

            foreach (List<FieldData> page in newData)
            {
                generator.ApplyDataToPage(page);
            }

            List<string> splitDocuments = generator.SaveToFiles();
            var printer = new Render(splitDocuments, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            printer.PrintPdf();
        }

        /// <summary>
        /// Fills the templates with the desired data
        /// </summary>
        /// <param name="data">Data for all forms on all pages (List[Page][FieldData])</param>
        /// <param name="numberOfFormsPerPage">How many forms of the same type should be printed on the same page (copy for cleint, employee, IRS or other)</param>
        /// <param name="sameRecipientPerPage">True if we need  Form1, Form1, Form1 on one page, false if we need Form1, Form2, Form3 and so on on the same page</param>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> formatedData = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> form in data)
                {
                    List<FieldData> page = new List<FieldData>();
                    // Recipient layout: record A gives one page holding its "#" fields twice,
                    // suffixed 1 and then 2; three records give three pages.
                    for (int i = 1; i <= numberOfFormsPerPage; ++i)
                    {
                        foreach (FieldData field in form)
                        {
                            // Only the clone is renamed; renaming field itself would turn "X#1"
                            // into "X#12" on the second pass.
                            FieldData newField = field.Clone();
                            if (newField.Name.Contains("#"))
                            {
                                newField.Name += i;
                            }
                            page.Add(newField);
                        }
                    }
                    formatedData.Add(page);
                }
            }
            else
            {
                int id = 1;
                List<FieldData> page = new List<FieldData>();
                foreach (List<FieldData> form in data)
                {
                    foreach (FieldData field in form)
                    {
                        FieldData newField = field.Clone();
                        if (newField.Name.Contains("#"))
                        {
                            newField.Name += id;
                        }
                        page.Add(newField);
                    }

                    // Other layouts: records A, B, C give pages [A in slot 1, B in slot 2] and [C
                    // in slot 1]; on reaching 2 the page is flushed and id reset to 0, so the
                    // increment below restarts at 1.
                    if (id >= numberOfFormsPerPage)
                    {
                        formatedData.Add(page);
                        id = 0;
                        page = new List<FieldData>();
                    }
                    id++;
                }

                // Flushes a trailing half page such as C above; after an even number of records
                // this page is empty and skipped.
                if (page.Count > 0)
                {
                    formatedData.Add(page);
                }
            }

            return formatedData;
        }
    }
}
