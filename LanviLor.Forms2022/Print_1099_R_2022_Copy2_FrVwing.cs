/*
 * Fills an embedded PDF template with 1099-R records and either returns the result as an in-memory
 * PDF or prints it. PrintToPDF and Print run the same steps: ExtractOperableItems filters the
 * inputs, each record becomes a FieldData list, FillFormsData groups those lists into pages, and a
 * Generate instance receives the pages in order. The two methods differ only in output: one saved
 * file read back into memory, or split files handed to Render. With one slot per page, every
 * record lands on a page of its own.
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
    [Print("1099-R-2022-Copy2-FrVwing.pdf")]
    public class Print_1099_R_2022_Copy2_FrVwing: IPrint
    {
        /// <summary>
        /// Manifest resource name of the template used by both output paths;
        /// GetManifestResourceStream returns null when no embedded resource has this name.
        /// </summary>
        public const string RESOURCE_NAME = "6b40bb5f-67bd-4f6a-90af-987a22f999a5";
        /// <summary>
        /// Slot count for one template page; with 1, FillFormsData gives every field name
        /// containing "#" the suffix 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_R> ExtractOperableItems(List<object> objects)
        {
            var cType = typeof(I_1099_R);
            // Keeps entries whose runtime type is or derives from I_1099_R, in input order;
            // GetType on a null entry throws, so the list must contain no nulls.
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
            // RECEPIENT selects the repeating layout in FillFormsData; any other FormKind fills
            // slots with consecutive records.
            var forClient = parameters.FormKind == PrintParameters.FormKindEnum.RECEPIENT;

            foreach (I_1099_R item in filteredObjects)
            {
                // The as-cast yields null for an I_1099_R that is not a _1099_R, and ToFieldData
                // then throws, so every filtered item must be a _1099_R.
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

            // GetTempFileName creates an empty uniquely named file; Save writes into it, and its
            // bytes are copied into the MemoryStream before deletion, so the returned stream no
            // longer depends on the file.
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
                    for (int i = 1; i <= numberOfFormsPerPage; ++i)
                    {
                        foreach (FieldData field in form)
                        {
                            // Only the clone is renamed and field keeps its name, so the stored
                            // names in data stay unsuffixed whenever the same form is read again.
                            FieldData newField = field.Clone();
                            // Only names containing "#" are numbered, e.g. "Amount#" becomes
                            // "Amount#1"; other names pass through unchanged.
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

                    // With one slot per page this is true after every record, so each form is
                    // flushed at once and id goes 1, 0, then back to 1.
                    if (id >= numberOfFormsPerPage)
                    {
                        formatedData.Add(page);
                        id = 0;
                        page = new List<FieldData>();
                    }
                    id++;
                }

                // Adds a last partly filled page; a page whose forms had no fields has Count 0 and
                // is skipped.
                if (page.Count > 0)
                {
                    formatedData.Add(page);
                }
            }

            return formatedData;
        }
    }
}
