/*
 * Fills a 1099-C PDF template embedded in the assembly from the given objects and either returns
 * the PDF as a stream or sends it on to rendering. The two public methods share the order: filter
 * to I_1099_C items, convert each with ToFieldData, arrange the lists into pages in FillFormsData,
 * then apply each page to a Generate created from the template. With one slot per page, every form
 * ends up alone on its own page.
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
    [Print("5138_LCB-1099C-2022-FrVwng.pdf")]
    public class Print_5138_LCB_1099C_2022_FrVwng : IPrint
    {
        public const string RESOURCE_NAME = "0eb72fca-f9ea-4748-a2fa-b168f6d97db6";
        /// <summary>
        /// One slot: both FillFormsData branches put each form alone on a page with '#' fields
        /// suffixed 1, so recipient copies and other kinds lay out the same way.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Returns the I_1099_C objects in their original order; a null element makes GetType
        /// throw.
        /// </summary>
        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            Type validType = typeof(I_1099_C);
            var validFormItems = objects.Where(q => validType.IsAssignableFrom(q.GetType()))
                .Select(q => (I_1099_C)q).ToList();
            return validFormItems;
        }

        /// <summary>
        /// The finished PDF goes through a temporary file into a MemoryStream at position 0, and
        /// that file is removed before the stream is returned.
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
                // The as cast gives null for an item that implements I_1099_C without being a
                // _1099_C.
                var realItem = item as _1099_C;
                formsData.Add(realItem.ToFieldData());
            }

            var dataPerPage = FillFormsData(formsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);
            Assembly _assembly = Assembly.GetExecutingAssembly();
            // GetManifestResourceStream returns null if the assembly embeds nothing under this
            // name.
            Stream _resourceStream = _assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(_resourceStream, parameters.IsDraft,
                parameters.PrintType == PrintParameters.PrintTypeEnum.Browser);
            foreach (var page in dataPerPage)
                generator.ApplyDataToPage(page);
            // GetTempFileName creates the empty, uniquely named file that Save writes.
            string tempFilename = Path.GetTempFileName();
            generator.Save(tempFilename);
            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempFilename));
            ms.Position = 0;
            File.Delete(tempFilename);
            return ms;
        }

        /// <summary>
        /// Uses the same page building as PrintToPDF, but the pages are saved to files and handed
        /// to Render with the pre-printed position and size offsets.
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
        /// Produces one field list per page from cloned fields, appending the slot number to each
        /// name that contains '#'.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> returnData = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var page in data)
                {
                    List<FieldData> newPage = new List<FieldData>();
                    // With one slot this runs once, so 'X#' becomes 'X#1' and each form makes a
                    // single page.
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
                    // With 1 slot this is true after every form: the page closes, and count goes
                    // to 0, then back to 1.
                    if (count >= numberOfFormsPerPage)
                    {
                        returnData.Add(largePage);
                        count = 0;
                        largePage = new List<FieldData>();
                    }
                    count++;
                }
                // Nothing is left open with one slot, so this adds a page only when
                // numberOfFormsPerPage is larger.
                if (largePage.Count > 0)
                    returnData.Add(largePage);
            }
            return returnData;
        }
    }
}
