/*
 * Turns 1099-C form objects into filled pages of an embedded PDF template, either returning the
 * PDF as a stream or sending it to a printer. Both entry points follow the same path: filter the
 * input with ExtractOperableItems, convert each form to a FieldData list, group those lists into
 * pages with FillFormsData, and apply each page to a Generate instance. They differ only in
 * output: PrintToPDF reads back a saved temp file, while Print hands the saved files to Render.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using DorbeVo;

namespace LanviLor.Forms2022
{
    [FormType("1099-C")]
    [FormYear(2022)]
    [Print("5139_LCC-1099C-2022-Backer.pdf")]
    public class Print_5139_LCC_1099C_2022_Backer : IPrint
    {
        /// <summary>
        /// Manifest resource name for the template PDF, looked up in the executing assembly by both
        /// print paths.
        /// </summary>
        public const string RESOURCE_NAME = "c185c305-b915-49a5-96bb-ddb7b9138539";
        /// <summary>
        /// Passed to FillFormsData as the number of form slots per page; at 0 the stapled branch
        /// yields an empty field list per form, and the other branch closes a page after every
        /// form.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;
        /// <summary>
        /// Keeps only items whose runtime type is assignable to I_1099_C, in input order; other
        /// objects are silently dropped, and empty input gives an empty list.
        /// </summary>
        public List<DorbeVo.Forms2022.I_1099_C> ExtractOperableItems(List<object> objects)
        {
            Type formType = typeof(DorbeVo.Forms2022.I_1099_C);

            List<DorbeVo.Forms2022.I_1099_C> ret = objects
                          .Where(q => formType.IsAssignableFrom(q.GetType()))
                          .Select(q => (DorbeVo.Forms2022.I_1099_C)q).ToList();

            return ret;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            List<DorbeVo.Forms2022.I_1099_C> printable_forms = ExtractOperableItems(forms);
            // Thrown when filtering leaves nothing, including when the input list is empty.
            if (printable_forms.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            List<List<FieldData>> listofdata = new List<List<FieldData>>();
            foreach (DorbeVo.Forms2022.I_1099_C form in printable_forms)
            {
                FireFormData.Forms2022._1099_C f_C = form as FireFormData.Forms2022._1099_C;
                listofdata.Add(f_C.ToFieldData());
            }
            // Stapled output repeats one recipient across a page; any other kind packs different
            // recipients onto each page.
            var prepared_data = FillFormsData(listofdata, FORMS_PER_PAGE, (parameters.FormKind == PrintParameters.FormKindEnum.Stapled));

            Assembly a = Assembly.GetExecutingAssembly();
            Stream s = a.GetManifestResourceStream(RESOURCE_NAME);
            // The generator is built from the template stream plus the draft flag and whether the
            // output is the recipient copy.
            var Generator = new Generate(s, parameters.IsDraft, (parameters.PrintType == PrintParameters.PrintTypeEnum.Recipient));
            foreach (List<FieldData> FormData in prepared_data)
            {
                Generator.ApplyDataToPage(FormData);
            }
            // The generator writes to a path, so the PDF goes through a temp file; its bytes are
            // copied into memory and the file is deleted before returning. The returned stream is
            // rewound so callers read from the start.
            string tmp = Path.GetTempFileName();
            Generator.Save(tmp);
            var stream = new MemoryStream(File.ReadAllBytes(tmp));
            stream.Position = 0;
            File.Delete(tmp);
            return stream;
        }
        /// <summary>
        /// Prepares pages exactly as PrintToPDF does, then renders the saved files with the
        /// preprinted position and size offsets.
        /// </summary>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            List<DorbeVo.Forms2022.I_1099_C> printable_forms = ExtractOperableItems(forms);
            if (printable_forms.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            List<List<FieldData>> listofdata = new List<List<FieldData>>();
            foreach (DorbeVo.Forms2022.I_1099_C form in printable_forms)
            {
                FireFormData.Forms2022._1099_C f_C = form as FireFormData.Forms2022._1099_C;
                listofdata.Add(f_C.ToFieldData());
            }
            var prepared_data = FillFormsData(listofdata, FORMS_PER_PAGE, (parameters.FormKind == PrintParameters.FormKindEnum.Stapled));

            Assembly a = Assembly.GetExecutingAssembly();
            Stream s = a.GetManifestResourceStream(RESOURCE_NAME);
            var Generator = new Generate(s, parameters.IsDraft, (parameters.PrintType == PrintParameters.PrintTypeEnum.Recipient));
            foreach (List<FieldData> FormData in prepared_data)
            {
                Generator.ApplyDataToPage(FormData);
            }
            List<string> tempfiles = Generator.SaveToFiles();
            var Renderer = new Render(tempfiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            Renderer.PrintPdf();
        }
        /// <summary>
        /// Returns one FieldData list per page; every field is cloned so that the "#" suffixes
        /// added here never change the caller's lists.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var fullprintdata = new List<List<FieldData>>();
            if (sameRecipientPerPage) // same recipient on all forms in page
            {
                foreach (var dp in data)
                {
                    var thisFormsData = new List<FieldData>();
                    // With 2 per page, each form's fields are added twice, and a name containing
                    // "#" gets suffix 1 in the first copy and 2 in the second.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var d1 in dp)
                        {
                            var dataelement = d1.Clone();
                            if (dataelement.Name.Contains("#"))
                            {
                                dataelement.Name += i;
                            }
                            thisFormsData.Add(dataelement); // i want a copy of the fielddata so renaming doesn't affect original
                        }
                    }

                    fullprintdata.Add(thisFormsData);
                }
            }
            else // one recipient per page
            {
                // i is the slot of the current form on the page. With 2 per page and forms A, B,
                // C, page one holds A with suffix 1 and B with suffix 2, and C starts page two
                // with suffix 1.
                int i = 1;
                var everythingInThisPage = new List<FieldData>();
                foreach (var dp in data)
                {
                    foreach (var d1 in dp)
                    {
                        var dataelement = d1.Clone();
                        if (dataelement.Name.Contains("#"))
                        {
                            dataelement.Name += i;
                        }
                        everythingInThisPage.Add(dataelement); // i want a copy of the fielddata so renaming doesn't affect original
                    }
                    if (i >= numberOfFormsPerPage)
                    {
                        fullprintdata.Add(everythingInThisPage);
                        everythingInThisPage = new List<FieldData>();
                        // Set to 0 because the increment below makes it 1 for the next page.
                        i = 0;
                    }
                    i++;
                }
                // Emits a final, partly filled page; in the example, the page holding only C.
                if (everythingInThisPage.Count > 0)
                {
                    fullprintdata.Add(everythingInThisPage);
                }
            }
            return fullprintdata;
        }
    }
}
