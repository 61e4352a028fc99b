/*
 * Produces filled copies of an embedded PDF template from 1099-R records, placing one record on
 * each page, and delivers them as an in-memory PDF or sends them to a printer. PrintToPDF and
 * Print share the work: ExtractOperableItems narrows the input list, each record is converted to
 * FieldData, FillFormsData arranges the pages, and a single Generate instance receives them in
 * order. The methods part only at the end, saving to one temporary file read back into memory
 * versus split files given to Render.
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
    [Print("5142_LRC-1099R-2022-Backer-FrVwng.pdf")]
    public class Print_5142_LRC_1099R_2022_Backer_FrVwng: IPrint
    {
        /// <summary>
        /// Embedded resource holding this template; an unknown name makes GetManifestResourceStream
        /// return null.
        /// </summary>
        public const string RESOURCE_NAME = "779abe47-5339-4db9-9ac9-f06b52b7b348";
        /// <summary>
        /// With a single slot, field names containing "#" are all suffixed 1 and no page holds two
        /// records.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_R> ExtractOperableItems(List<object> objects)
        {
            var cType = typeof(I_1099_R);
            // Runtime-type filter that keeps input order; a null element throws when GetType is
            // called.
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
            // True for RECEPIENT; decides the FillFormsData branch, though with one slot both give
            // one page per record.
            var forClient = parameters.FormKind == PrintParameters.FormKindEnum.RECEPIENT;

            foreach (I_1099_R item in filteredObjects)
            {
                // Requires a concrete _1099_R: the as-cast returns null for other I_1099_R types
                // and the next call throws.
                var form = item as _1099_R;
                fieldDataForPages.Add(form.ToFieldData());
            }

            var newData = FillFormsData(fieldDataForPages, FORMS_PER_PAGE, forClient);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resource = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Generate is created from the template stream, the draft flag and a FILL check, then
            // filled page by page.
            var generator = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FILL);

            foreach (List<FieldData> page in newData)
            {
                generator.ApplyDataToPage(page);
            }

            var tmpFile = Path.GetTempFileName();
            generator.Save(tmpFile);
            // Copies the saved PDF into memory so the temp file can be deleted before the stream
            // is returned.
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

            // Output goes to split files; their paths and the two pre-printed offsets are handed
            // to Render, which prints them.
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
                    for (int i = 1; i <= numberOfFormsPerPage; ++i)
                    {
                        foreach (FieldData field in form)
                        {
                            // The suffix is applied to the clone only, leaving each FieldData in
                            // data with its original name.
                            FieldData newField = field.Clone();
                            // For example "Payer#" becomes "Payer#1"; names without "#" are copied
                            // unchanged.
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

                    // With one slot per page this fires after every record; resetting id to 0 lets
                    // the increment below start the next page at 1.
                    if (id >= numberOfFormsPerPage)
                    {
                        formatedData.Add(page);
                        id = 0;
                        page = new List<FieldData>();
                    }
                    id++;
                }

                // Adds any page still open after the loop, unless no fields were collected for it.
                if (page.Count > 0)
                {
                    formatedData.Add(page);
                }
            }

            return formatedData;
        }
    }
}
