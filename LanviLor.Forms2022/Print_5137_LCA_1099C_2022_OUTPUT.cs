/*
 * Fills a 1099-C PDF template embedded in the assembly with data from the given objects, then
 * either returns the PDF as a stream or hands it on for printing. Both public methods run the same
 * steps in order: keep the I_1099_C items, turn each into FieldData, group those lists into pages
 * with FillFormsData, then apply every page to a Generate built on the template. The class keeps
 * no instance state, and only its constants steer the layout.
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
    [Print("5137_LCA-1099C-2022-OUTPUT.pdf")]
    public class Print_5137_LCA_1099C_2022_OUTPUT : IPrint
    {
        public const string RESOURCE_NAME = "785346c7-5e83-4068-8980-074f570d5e5d";
        /// <summary>
        /// Three form slots per page: fields whose names contain '#' are suffixed 1 to 3, and the
        /// packing mode places up to three forms on each page.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Keeps, in input order, the objects whose runtime type implements or derives from
        /// I_1099_C; a null element throws at GetType.
        /// </summary>
        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            Type validType = typeof(I_1099_C);
            var validFormItems = objects.Where(q => validType.IsAssignableFrom(q.GetType()))
                .Select(q => (I_1099_C)q).ToList();
            return validFormItems;
        }

        /// <summary>
        /// The PDF is written to a temporary file, read back into a MemoryStream at position 0, and
        /// the file is deleted; the caller owns the returned stream.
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

            // Recipient copies get one page per form, with that form repeated in every slot; other
            // kinds pack consecutive forms onto shared pages.
            var dataPerPage = FillFormsData(formsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);
            Assembly _assembly = Assembly.GetExecutingAssembly();
            Stream _resourceStream = _assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(_resourceStream, parameters.IsDraft,
                parameters.PrintType == PrintParameters.PrintTypeEnum.Browser);
            foreach (var page in dataPerPage)
                generator.ApplyDataToPage(page);
            // GetTempFileName creates a uniquely named empty file for Save to write into.
            string tempFilename = Path.GetTempFileName();
            generator.Save(tempFilename);
            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempFilename));
            ms.Position = 0;
            File.Delete(tempFilename);
            return ms;
        }

        /// <summary>
        /// Builds the pages exactly as PrintToPDF does, then passes the saved files to Render with
        /// the pre-printed position and size offsets.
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
        /// Every field is cloned before renaming, so the callers' lists stay unchanged; only names
        /// containing '#' get the slot number appended.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> returnData = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var page in data)
                {
                    List<FieldData> newPage = new List<FieldData>();
                    // Example with 3 slots: 'X#' becomes 'X#1', 'X#2' and 'X#3' on one page, while
                    // a field without '#' appears three times unchanged.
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
                    // Example with 5 forms: forms 1 to 3 take suffixes 1, 2 and 3 and close page
                    // one; count resets to 0 and the increment makes form 4 slot 1 again.
                    if (count >= numberOfFormsPerPage)
                    {
                        returnData.Add(largePage);
                        count = 0;
                        largePage = new List<FieldData>();
                    }
                    count++;
                }
                // Adds the partial last page, here forms 4 and 5; it is skipped when the form
                // count is a multiple of three.
                if (largePage.Count > 0)
                    returnData.Add(largePage);
            }
            return returnData;
        }
    }
}
