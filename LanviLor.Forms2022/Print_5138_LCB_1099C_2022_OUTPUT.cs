/*
 * Fills a 1099-C PDF template embedded in the assembly with the data of the supplied objects,
 * returning the PDF as a stream or passing it on for printing. Both public methods follow one
 * sequence: filter to I_1099_C items, turn each into FieldData, lay the lists out into pages with
 * FillFormsData, and apply each page to a Generate built on the template. Only the constants vary
 * the output, since no instance state is kept.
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
    [Print("5138_LCB-1099C-2022-OUTPUT.pdf")]
    public class Print_5138_LCB_1099C_2022_OUTPUT : IPrint
    {
        public const string RESOURCE_NAME = "d4fece2c-ee73-4ed0-8b4b-4eb358a36f52";
        /// <summary>
        /// Three slots per page: '#' field names get suffixes 1 to 3, and non-recipient output
        /// holds up to three forms per page.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Keeps the objects assignable to I_1099_C by runtime type, in input order; a null entry
        /// throws at GetType.
        /// </summary>
        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            Type validType = typeof(I_1099_C);
            var validFormItems = objects.Where(q => validType.IsAssignableFrom(q.GetType()))
                .Select(q => (I_1099_C)q).ToList();
            return validFormItems;
        }

        /// <summary>
        /// Saves the PDF to a temporary file, copies its bytes into a MemoryStream at position 0
        /// and deletes the file; the caller must dispose the stream.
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

            // For recipient copies, each form fills all three slots of its own page; otherwise
            // forms are packed three per page in order.
            var dataPerPage = FillFormsData(formsData, FORMS_PER_PAGE,
                parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);
            Assembly _assembly = Assembly.GetExecutingAssembly();
            // A null stream comes back when no resource of this name is embedded.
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
        /// Builds the pages as PrintToPDF does, then renders the files from SaveToFiles with the
        /// pre-printed offsets.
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
        /// Works on clones, so the callers' field lists are never renamed; a name containing '#'
        /// gets its slot number appended.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> returnData = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var page in data)
                {
                    List<FieldData> newPage = new List<FieldData>();
                    // Example with 3 slots: each form's 'X#' field appears as 'X#1', 'X#2' and
                    // 'X#3' on one page.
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
                    // Example with 4 forms: forms 1 to 3 take slots 1 to 3 and close a page, then
                    // count resets so form 4 starts a new page as slot 1.
                    if (count >= numberOfFormsPerPage)
                    {
                        returnData.Add(largePage);
                        count = 0;
                        largePage = new List<FieldData>();
                    }
                    count++;
                }
                // Adds the unfinished last page, such as the one holding form 4 alone; with an
                // empty input nothing is added.
                if (largePage.Count > 0)
                    returnData.Add(largePage);
            }
            return returnData;
        }
    }
}
