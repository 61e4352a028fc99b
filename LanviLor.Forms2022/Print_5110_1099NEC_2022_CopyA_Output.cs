/*
 * Produces filled 1099-NEC pages from an embedded template, three records to a page, either as a
 * returned PDF stream or as a print job. The input list is first narrowed to I_1099_NEC objects,
 * and each one is converted to a field list. FillFormsData then arranges the lists into page-sized
 * field sets, and a Generate instance built from the embedded resource applies them one page at a
 * time. The two public methods differ only at the end: one saves to a temporary file and returns
 * its bytes, the other saves to files and hands them to Render.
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
    [Print("5110-1099NEC-2022_CopyA_Output.pdf")]
    public class Print_5110_1099NEC_2022_CopyA_Output : IPrint
    {
        /// <summary>
        /// Name under which the template is embedded; it must match the manifest resource name
        /// exactly. FORMS_PER_PAGE sets how many slot numbers a page uses.
        /// </summary>
        public const string RESOURCE_NAME = "3fab81f5-8026-4d52-a27e-0490f5ddbb41";
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Order-preserving filter: objects whose runtime type is assignable to I_1099_NEC are cast
        /// and kept, and everything else is skipped.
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
            // Thrown when no item passes the filter, including an empty input list.
            if (formList.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            var lst_data = new List<List<FieldData>>();
            foreach (var frm in formList)
            {
                // One field list per record, produced by the concrete _1099_NEC type.
                List<FieldData> fieldlst = (frm as FireFormData.Forms2022._1099_NEC).ToFieldData();
                lst_data.Add(fieldlst);
            }

            // The Original kind repeats each record across all three slots of its own page; other
            // kinds fill the slots with successive records.
            var FormData = FillFormsData(lst_data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);
            var assembly = Assembly.GetExecutingAssembly();
            var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            // IsDraft is passed as is; the overlay flag is true only when PrintType is Overlay.
            var Filler = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Overlay);
            foreach (var frm in FormData)
            {
                Filler.ApplyDataToPage(frm);
            }

            // The generated PDF goes through a temporary file that is read into a MemoryStream and
            // then deleted, so the caller gets a self-contained stream.
            var tempFile = Path.GetTempFileName();
            Filler.Save(tempFile);
            var returnStream = new MemoryStream(File.ReadAllBytes(tempFile));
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
            // The saved file names are passed to Render along with the pre-printed offset and size
            // offset from the parameters.
            var outputFileNames = Filler.SaveToFiles();

            var RenderedDoc = new Render(outputFileNames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            RenderedDoc.PrintPdf();
        }

        /// <summary>
        /// Builds one field list per page. Fields whose name contains "#" get the slot number
        /// appended; others are cloned unchanged. Original repetition example: record R on a
        /// three-slot page gives "X#1", "X#2" and "X#3", all carrying R's values.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var result = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> record in data)
                {
                    List<FieldData> pageFields = new List<FieldData>();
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
                // Current slot in the packing branch, from 1 to numberOfFormsPerPage.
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
                    // A full page is stored and the counter reset to 0, then raised to 1 below.
                    // Five records give page one with slots 1 to 3 and page two with slots 1 and
                    // 2.
                    if (copy >= numberOfFormsPerPage)
                    {
                        result.Add(pageFields);
                        copy = 0;
                        pageFields = new List<FieldData>();
                    }
                    ++copy;
                }
                // A page left partly filled after the last record is still added.
                if (pageFields.Count > 0)
                {
                    result.Add(pageFields);
                }
            }

            return result;
        }
    }
}
