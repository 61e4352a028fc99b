/*
 * Fills an embedded PDF template with 1099-NEC records and either returns the result as an
 * in-memory PDF or sends it to a printer. Both public entry points take the same path:
 * ExtractOperableItems filters the input, each record becomes a field list, and FillFormsData
 * groups those lists into one field set per page. A Generate instance loaded from the embedded
 * template then applies one field set per page. PrintToPDF saves through a temporary file, while
 * Print saves to files that Render prints. FORMS_PER_PAGE and the form kind decide how records are
 * laid out on a page.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using DorbeVo;
using DorbeVo.Forms2022;



namespace LanviLor.Forms2022
{
    [FormType("1099-NEC")]
    [FormYear(2022)]
    [Print("5108-1099NEC-2022_NotForm_AlignTest.pdf")]
    public class Print_5108_1099NEC_2022_NotForm_AlignTest : IPrint
    {
        /// <summary>
        /// Manifest resource name of the template in the executing assembly;
        /// GetManifestResourceStream looks it up by this exact string.
        /// </summary>
        public const string RESOURCE_NAME = "b554efca-75a2-496f-832f-2c733e98b6ec";

        
        /// <summary>
        /// Form slots on one template page; FillFormsData numbers "#" fields from 1 up to this
        /// value.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Keeps only objects whose runtime type is I_1099_NEC or assignable to it, in input order,
        /// cast to that interface; all other objects are dropped without error.
        /// </summary>
        public List<I_1099_NEC> ExtractOperableItems(List<object> objects)
        {
            var operableType = typeof(I_1099_NEC);

            var operableObjects = objects.Where(q => operableType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_NEC)q).ToList();

            return operableObjects;

        }


        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            // Filtering happens first, so a list holding only other form types also fails the
            // empty check below.
            var formList = ExtractOperableItems(forms);
            if (formList.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            var lst_data = new List<List<FieldData>>();
            foreach (var frm in formList)
            { 
                // Each record is turned into its own field list through the concrete _1099_NEC
                // type, keeping input order.
                List<FieldData> fieldlst = (frm as FireFormData.Forms2022._1099_NEC).ToFieldData();
                lst_data.Add(fieldlst);
            }

            // The Original form kind gives every record a page of its own with the record repeated
            // in each slot; any other kind packs consecutive records into the slots.
            var FormData = FillFormsData(lst_data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);
            var assembly = Assembly.GetExecutingAssembly();
            var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            // The third argument is true only for the overlay print type; IsDraft passes straight
            // through.
            var Filler = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Overlay);
            foreach (var frm in FormData)
            {
                Filler.ApplyDataToPage(frm);
            }

            // The document is written to a temporary file, read back whole into memory, and the
            // file is deleted, so no file stays behind the returned stream.
            var tempFile = Path.GetTempFileName();
            Filler.Save(tempFile);
            var returnStream = new MemoryStream(File.ReadAllBytes(tempFile));
            // Rewound so the caller reads from the first byte.
            returnStream.Position = 0;
            File.Delete(tempFile);

            return returnStream;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var formList = ExtractOperableItems(forms);
            if (formList.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            var lst_data = new List<List<FieldData>>();
            foreach (var frm in formList)
            {
                List<FieldData> fieldlst = (frm as FireFormData.Forms2022._1099_NEC).ToFieldData();
                lst_data.Add(fieldlst);
            }

            var FormData = FillFormsData(lst_data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);
            var assembly = Assembly.GetExecutingAssembly();
            var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            var Filler = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Overlay);
            foreach (var frm in FormData)
            {
                Filler.ApplyDataToPage(frm);
            }
            // Unlike PrintToPDF, the pages are saved to files whose names go to Render together
            // with the pre-printed position and size offsets.
            var outputFileNames = Filler.SaveToFiles();

            var RenderedDoc = new Render(outputFileNames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            RenderedDoc.PrintPdf();
        }

        /// <summary>
        /// Returns one field list per page. Only fields whose name contains "#" get the slot number
        /// appended, so other fields on an Original page repeat once per slot under the same name.
        /// Cloning leaves the input lists unchanged.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var result = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                // 1. 01/02/03     -> 01/01/01, 02/02/02, 03/03/03
                foreach (List<FieldData> record in data)
                {
                    List<FieldData> pageFields = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; ++i)
                    {
                        foreach (FieldData field in record)
                        {
                            FieldData copy = field.Clone();
                            // With three slots, a field named "X#" becomes "X#1", "X#2" and "X#3"
                            // on the same page.
                            if (copy.Name.Contains("#"))
                            {
                                copy.Name += i;
                            }
                            pageFields.Add(copy);
                        }
                    }
                    result.Add(pageFields);
                }
            }
            else
            {
                // Slot counter for the packing branch, running from 1 to numberOfFormsPerPage.
                int copy = 1;
                List<FieldData> pageFields = new List<FieldData>();
                foreach (List<FieldData> record in data)
                {
                    foreach (FieldData field in record)
                    {
                        FieldData fieldCopy = field.Clone();
                        if (fieldCopy.Name.Contains("#"))
                        {
                            fieldCopy.Name += copy;
                        }
                        pageFields.Add(fieldCopy);
                    }
                    // When the last slot is filled, the page is closed and copy is set to 0, so
                    // the increment below restarts it at 1. With three slots and four records,
                    // records 1 to 3 get suffixes 1, 2 and 3 on page one, and record 4 gets suffix
                    // 1 on page two.
                    if (copy >= numberOfFormsPerPage)
                    {
                        result.Add(pageFields);
                        copy = 0;
                        pageFields = new List<FieldData>();
                    }
                    ++copy;
                }
                // Adds the final, partly filled page; its unused slots receive no fields.
                if (pageFields.Count > 0)
                {
                    result.Add(pageFields);
                }
            }

            return result;
        }
    }
}
