/*
 * Fills a 1099-C PDF template embedded in the assembly with data from the given objects, and
 * either returns the PDF as a stream or passes it on for printing. Both public methods run the
 * same chain: filter to I_1099_C items, convert each to FieldData, group the lists into pages with
 * FillFormsData, then apply each page to a Generate loaded from the template. With zero slots per
 * page, the layout depends on which FillFormsData branch runs.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using System.Linq;
using System.Drawing.Printing;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormData.Forms2022;

namespace LanviLor.Forms2022
{
    [FormType("1099-C")]
    [FormYear(2022)]
    [Print("5138_LCB-1099C-2022-Backer.pdf")]
    public class Print_5138_LCB_1099C_2022_Backer : IPrint
    {
        public const string RESOURCE_NAME = "4efcadc5-4384-46e3-8017-1400c7c37475";
        /// <summary>
        /// Zero slots: recipient copies yield an empty field list per form, while the packing mode
        /// still puts each form alone on a page with suffix 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;

        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            Type validType = typeof(I_1099_C);
            // Filters by runtime type and keeps input order; a null entry throws at GetType.
            var validFormItems = objects.Where(q => validType.IsAssignableFrom(q.GetType()))
                .Select(q => (I_1099_C)q).ToList();
            return validFormItems;
        }

        /// <summary>
        /// Returns a MemoryStream that holds the saved PDF; the temporary file used to produce it
        /// is deleted before returning.
        /// </summary>
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            //Extract only valid items
            var validFormItems = ExtractOperableItems(forms);

            //If empty throw error
            if (validFormItems.Count == 0) throw new Exception("No printable forms found");

            List<List<FieldData>> formsData = new List<List<FieldData>>();
            foreach (var item in validFormItems)
            {
                var realItem = item as _1099_C;
                formsData.Add(realItem.ToFieldData());
            }

            // The boolean picks the FillFormsData branch, and it is true only for recipient
            // copies.
            var dataPerPage = FillFormsData(formsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);
            Assembly _assembly = Assembly.GetExecutingAssembly();
            // Yields null when no resource by this name is embedded in the executing assembly.
            Stream _resourceStream = _assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(_resourceStream, parameters.IsDraft,
                parameters.PrintType == PrintParameters.PrintTypeEnum.Browser);
            foreach (var page in dataPerPage)
                generator.ApplyDataToPage(page);
            string tempFilename = Path.GetTempFileName();
            generator.Save(tempFilename);
            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempFilename));
            ms.Position = 0;
            File.Delete(tempFilename);
            return ms;
        }

        /// <summary>
        /// Pages are built as in PrintToPDF; SaveToFiles writes them out, and Render receives those
        /// files with the pre-printed offsets.
        /// </summary>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            //Extract only valid items
            var validFormItems = ExtractOperableItems(forms);

            //If empty throw error
            if (validFormItems.Count == 0) throw new Exception("No printable forms found");

            List<List<FieldData>> formsData = new List<List<FieldData>>();
            foreach (var item in validFormItems)
            {
                var realItem = item as _1099_C;
                formsData.Add(realItem.ToFieldData());
            }

            var dataPerPage = FillFormsData(formsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);
            Assembly _assembly = Assembly.GetExecutingAssembly();
            Stream _resourceStream = _assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(_resourceStream, parameters.IsDraft,
                parameters.PrintType == PrintParameters.PrintTypeEnum.Browser);
            foreach (var page in dataPerPage)
                generator.ApplyDataToPage(page);
            var tempFiles = generator.SaveToFiles();
            var renderDoc = new Render(tempFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            renderDoc.PrintPdf();
        }

        /// <summary>
        /// Clones every field, appends the slot number to names containing '#', and returns one
        /// field list per page.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> returnData = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var page in data)
                {
                    List<FieldData> newPage = new List<FieldData>();
                    // With numberOfFormsPerPage at 0 this loop never runs, so each form becomes an
                    // empty page list.
                    for (int c = 1; c <= numberOfFormsPerPage; c++)
                    {
                        foreach (var field in page)
                        {
                            FieldData newField = field.Clone();
                            if (newField.Name.Contains("#"))
                                newField.Name = newField.Name + c;
                            newPage.Add(newField);
                        }
                    }
                    returnData.Add(newPage);
                }
            }
            else
            {
                // count starts at 1, so each form is numbered before the page check below.
                var count = 1;
                List<FieldData> largePage = new List<FieldData>();
                foreach (var page in data)
                {
                    foreach (var field in page)
                    {
                        FieldData newField = field.Clone();
                        if (newField.Name.Contains("#"))
                            newField.Name = newField.Name + count;
                        largePage.Add(newField); ;
                    }
                    // With 0 slots this check holds after every form: each form becomes its own
                    // page with suffix 1, and count drops to 0, then returns to 1.
                    if (count >= numberOfFormsPerPage)
                    {
                        returnData.Add(largePage);
                        count = 0;
                        largePage = new List<FieldData>();
                    }
                    count++;
                }
                // Only a page still open at the end is added here; with 0 slots none remains, and
                // none remains for an empty input either.
                if (largePage.Count > 0)
                    returnData.Add(largePage);
            }
            return returnData;
        }
    }
}
