/*
 * Builds filled pages of an embedded PDF template from 1099-R records, one record per page, for
 * return as a PDF stream or for printing. Both public entry points filter their inputs through
 * ExtractOperableItems, turn each record into FieldData, lay those out with FillFormsData and feed
 * every page to one Generate instance in sequence. PrintToPDF then saves to a temporary file and
 * returns its bytes in memory, while Print saves split files and passes their paths to Render.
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
    [Print("5141_LRB-1099R-2022-FrVwng.pdf")]
    public class Print_5141_LRB_1099R_2022_FrVwng: IPrint
    {
        /// <summary>
        /// Name of the embedded template; GetManifestResourceStream returns null for a name that
        /// matches no resource.
        /// </summary>
        public const string RESOURCE_NAME = "1f4e812f-532a-4ed4-8ba1-1291a8a80be7";
        /// <summary>
        /// One slot per page: each "#" field name receives suffix 1 and each record fills a page
        /// alone in either layout.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_R> ExtractOperableItems(List<object> objects)
        {
            var cType = typeof(I_1099_R);
            // Selects entries assignable to I_1099_R and keeps their order; null entries throw on
            // GetType.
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
            // Chooses the FillFormsData branch; with one slot per page both branches give the same
            // pages.
            var forClient = parameters.FormKind == PrintParameters.FormKindEnum.RECEPIENT;

            foreach (I_1099_R item in filteredObjects)
            {
                // Each item must be a _1099_R: any other I_1099_R type gives null here and
                // ToFieldData throws.
                var form = item as _1099_R;
                fieldDataForPages.Add(form.ToFieldData());
            }

            var newData = FillFormsData(fieldDataForPages, FORMS_PER_PAGE, forClient);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resource = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Template stream, draft flag and whether PrintType is FILL go to Generate before any
            // page is applied.
            var generator = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FILL);

            foreach (List<FieldData> page in newData)
            {
                generator.ApplyDataToPage(page);
            }

            // The temp file only carries the saved PDF; its bytes are read into memory and it is
            // deleted before returning.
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

            // SaveToFiles returns file paths, which Render prints using both pre-printed offsets
            // from parameters.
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
                            // Renaming touches only the clone, so the FieldData in data keeps its
                            // original name.
                            FieldData newField = field.Clone();
                            // E.g. "Gross#" becomes "Gross#1"; names without "#" are left as they
                            // are.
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

                    // Always true for one slot per page: the page is closed after each record, and
                    // id drops to 0 before the increment restores 1.
                    if (id >= numberOfFormsPerPage)
                    {
                        formatedData.Add(page);
                        id = 0;
                        page = new List<FieldData>();
                    }
                    id++;
                }

                // Adds a page left open after the loop, provided it collected at least one field.
                if (page.Count > 0)
                {
                    formatedData.Add(page);
                }
            }

            return formatedData;
        }
    }
}
