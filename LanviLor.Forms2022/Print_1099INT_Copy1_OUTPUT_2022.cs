using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace LanviLor.Forms2022
{
    //Enter the name of the PDF template file here
    [PrintAttribute("1099INT-Copy1-OUTPUT-2022.pdf")]
    
    // CHANGE THE FORM NUMBER TO THE APPROPRIATE VALUE
    // No changes are needed to any files in this project except for the file class name and the items in the two attributes here.
    [FormTypeAttribute("1099-INT")]
    [FormYearAttribute(2022)]
    public class Print_1099INT_Copy1_OUTPUT_2022 : IPrint
    {
        // IF YOU JUST REUSE THIS CODE THE RESOURCE_NAME ALREADY BELONGS TO SOMEONE ELSE's PDF
        public const string RESOURCE_NAME = "a37b483e-da0c-469c-913e-eca6a297944d";
        /// <summary>
        /// Two forms share a page, so FillFormsData numbers "#" fields 1 and 2.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;

        public List<I_1099_INT> ExtractOperableItems(List<object> objects) =>
            objects.Where(q => typeof(I_1099_INT).IsAssignableFrom(q.GetType())).Select(q => (I_1099_INT)q).ToList();

        #region Actual PDF Creation
        /// <summary>
        /// This function creates the PDF with the results
        /// and returns it as a stream.
        /// </summary>
        /// <param name="forms">Should contain at least one valid _1099_INT class to translate</param>
        /// <param name="parameters">The print settings, including whether this is a draft</param>
        /// <returns>Returns a stream that contains the PDF</returns>
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            // Make sure we have at least one item that can be printed
            List<I_1099_INT> operable = ExtractOperableItems(forms);

            // With no I_1099_INT items there are no pages to build, so this fails before the
            // template is loaded.
            if (operable.Count == 0) throw new Exception("No printable forms found");

            // Create the list to hold the field data
            List<List<FieldData>> data = new List<List<FieldData>>();
            // foreach casts each element to _1099_INT; an I_1099_INT of another class throws
            // InvalidCastException here.
            foreach (_1099_INT item in operable)
                data.Add(item.ToFieldData());

            // Match up to pages
            List<List<FieldData>> organizedData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Recipient);

            // Load the Embedded Resource PDF
            Assembly asm = Assembly.GetExecutingAssembly();
            // RESOURCE_NAME must equal the manifest name of the embedded template; an unknown name
            // yields a null stream.
            Stream resourceStream = asm.GetManifestResourceStream(RESOURCE_NAME);
            var gen = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.VariableText);

            foreach (List<FieldData> page in organizedData)
                gen.ApplyDataToPage(page);

            // Save and Close the final version of the PDF
            string tempFile = Path.GetTempFileName();
            // Save writes to a path, so the PDF passes through the temp file that GetTempFileName
            // created.
            gen.Save(tempFile);

            // The bytes are copied into memory before deletion so the returned stream does not
            // depend on the file.
            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempFile));
            // The caller reads the PDF from the start.
            ms.Position = 0;
            File.Delete(tempFile);

            return ms;
        }
        #endregion


        #region Printing
        public void Print(List<object> forms, PrintParameters parameters)
        {
            // Make sure we have at least one item that can be printed
            List<I_1099_INT> operable = ExtractOperableItems(forms);

            if (operable.Count == 0) throw new Exception("No printable forms found");

            // Create the list to hold the field data
            List<List<FieldData>> data = new List<List<FieldData>>();
            foreach (_1099_INT item in operable)
                data.Add(item.ToFieldData());

            // Do any manipulation needed to pack multiple forms on one page.
            List<List<FieldData>> organizedData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Recipient);

            // Load the Embedded Resource PDF
            Assembly asm = Assembly.GetExecutingAssembly();
            Stream resourceStream = asm.GetManifestResourceStream(RESOURCE_NAME);
            var gen = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.VariableText);

            foreach (List<FieldData> page in organizedData)
                gen.ApplyDataToPage(page);

            // Save and Close the final version of the PDF
            var tempFiles = gen.SaveToFiles();

            // Launch the PDF print
            Render rdr = new Render(tempFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            // Print sends the saved files to the renderer with the preprinted offsets and returns
            // nothing.
            rdr.PrintPdf();
        }
        #endregion

        #region Form Data
        // This function should return the data organized in the order it will be passed to the render function.
        // The data comes in as if only one form fits on each page; it is either repeated for the same
        // recipient on every form of a page or packed numberOfFormsPerPage recipients at a time.
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            // Holds one inner list per output page, in the order the pages are applied.
            List<List<FieldData>> organizedData = new List<List<FieldData>>();

            // This repeats each recipient's data for every form on the page
            if (sameRecipientPerPage)
            {
                // Each recipient gets a page of its own, filling both slots with the same data.
                foreach (List<FieldData> fd in data)
                {
                    List<FieldData> list = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (FieldData f in fd)
                        {
                            // Each slot works on a copy; renaming f in place would stack suffixes,
                            // e.g. "X#" then "X#12".
                            FieldData newField = f.Clone();

                            // Only names containing "#" are numbered per slot, e.g. "X#" becomes
                            // "X#1" and "X#2"; other names are repeated unchanged.
                            if (newField.Name.Contains("#"))
                                newField.Name += i;

                            list.Add(newField);
                        }
                    }
                    organizedData.Add(list);
                }
            }
            else
            {
                // formOnPage is the 1-based slot the next recipient fills.
                int formOnPage = 1;
                List<FieldData> list = new List<FieldData>();
                // With three recipients, page one holds recipient 1 as #1 and recipient 2 as #2,
                // and page two holds recipient 3 alone as #1.
                foreach (List<FieldData> fd in data)
                {
                    foreach (FieldData f in fd)
                    {
                        FieldData newField = f.Clone();

                        if (newField.Name.Contains("#"))
                            newField.Name += formOnPage;

                        list.Add(newField);
                    }

                    // The actual page filling happens here
                    if (formOnPage >= numberOfFormsPerPage)
                    {
                        organizedData.Add(list);
                        // Reset to 0 because the increment below brings it back to slot 1.
                        formOnPage = 0;
                        list = new List<FieldData>();
                    }

                    formOnPage++;
                }

                // Make sure the last page has been written
                if (list.Count > 0)
                    organizedData.Add(list);
            }

            return organizedData;
        }

        #endregion
    }
}
