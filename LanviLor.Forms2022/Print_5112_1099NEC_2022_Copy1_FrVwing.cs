/*
 * Puts each 1099-NEC record onto a single-form page of an embedded PDF template and either returns
 * the PDF as a stream or sends it to printing. Both public methods filter the input to I_1099_NEC
 * objects, convert each record to fields and group them into pages with FillFormsData. They then
 * have Generate, opened on the embedded template stream, apply each page. PrintToPDF ends with a
 * temporary-file round trip into memory, while Print ends by passing saved files to Render. With
 * FORMS_PER_PAGE set to 1, page count equals record count.
 */
using DorbeVo;
using DorbeVo.Forms2022;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace LanviLor.Forms2022
{
    [FormType("1099-NEC")]
    [FormYear(2022)]
    [Print("5112-1099NEC-2022_Copy1_FrVwing.pdf")]
    public class Print_5112_1099NEC_2022_Copy1_FrVwing : IPrint
    {
        /// <summary>
        /// Embedded resource name of the template, read with GetManifestResourceStream.
        /// </summary>
        public const string RESOURCE_NAME = "a55ce4b3-f36a-4b4d-aed4-23380c636c13";

        /// <summary>
        /// Slots per page; at 1, the suffix appended to "#" fields is always 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Casts and returns, in order, each object whose runtime type can be assigned to
        /// I_1099_NEC, silently dropping the rest.
        /// </summary>
        public List<I_1099_NEC> ExtractOperableItems(List<object> objects)
        {
            var operableType = typeof(I_1099_NEC);

            var operableObjects = objects.Where(q => operableType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_NEC)q).ToList();

            return operableObjects;

        }


        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var formList = ExtractOperableItems(forms);
            // No matching records means no pages, so the method stops here with an exception.
            if (formList.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            var lst_data = new List<List<FieldData>>();
            foreach (var frm in formList)
            {
                // The concrete _1099_NEC type supplies the field list for each record.
                List<FieldData> fieldlst = (frm as FireFormData.Forms2022._1099_NEC).ToFieldData();
                lst_data.Add(fieldlst);
            }

            // The Original kind selects the repeating branch of FillFormsData and other kinds the
            // packing branch; with one slot both give the same pages.
            var FormData = FillFormsData(lst_data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);
            var assembly = Assembly.GetExecutingAssembly();
            var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            // Overlay printing is signalled by a true third argument; IsDraft is forwarded
            // unchanged.
            var Filler = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Overlay);
            foreach (var frm in FormData)
            {
                Filler.ApplyDataToPage(frm);
            }

            // The PDF is saved to a temporary path, loaded into a MemoryStream, and the path
            // deleted before returning.
            var tempFile = Path.GetTempFileName();
            Filler.Save(tempFile);
            var returnStream = new MemoryStream(File.ReadAllBytes(tempFile));
            // Positioned at 0 so the caller can read right away.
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
            // Saved output files go to Render, which receives the pre-printed position and size
            // offsets from the parameters.
            var outputFileNames = Filler.SaveToFiles();

            var RenderedDoc = new Render(outputFileNames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            RenderedDoc.PrintPdf();
        }

        /// <summary>
        /// Builds per-page field lists from cloned fields, so callers' lists are not modified.
        /// Names containing "#" get the slot number, so "X#" becomes "X#1" on a one-slot page.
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
                    // Repeats the record once per slot; with one slot, just once.
                    for (int i = 1; i <= numberOfFormsPerPage; ++i)
                    {
                        foreach (FieldData field in record)
                        {
                            FieldData copy = field.Clone();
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
                // Tracks which slot the next record fills in the packing branch.
                int copy = 1;
                List<FieldData> pageFields = new List<FieldData>();
                foreach (List<FieldData> record in data)
                {
                    foreach (FieldData field in record)
                    {
                        FieldData fieldCopy = field.Clone();
                        if(fieldCopy.Name.Contains("#"))
                        {
                            fieldCopy.Name += copy;
                        }
                        pageFields.Add(fieldCopy);
                    }
                    // Once the page is full, it is stored, copy is set to 0, and the increment
                    // restarts it at 1. With one slot, three records give three pages, each with
                    // suffix 1.
                    if (copy >= numberOfFormsPerPage)
                    {
                        result.Add(pageFields);
                        copy = 0;
                        pageFields = new List<FieldData>();
                    }
                    ++copy;
                }
                // Stores any partly filled last page; it is empty when the record count is a
                // multiple of the slot count.
                if (pageFields.Count > 0)
                {
                    result.Add(pageFields);
                }
            }

            return result;
        }
    }
}
