/*
 * Prints W-2 records onto an embedded PDF template with one form per page, or returns the filled
 * PDF as a memory stream. Both public methods filter the input objects to IW_2, convert each to
 * FieldData, group the lists into pages with FillFormsData, and apply the pages to a single
 * Generate created from the manifest resource. PrintToPDF saves to a temp file and copies it into
 * memory, while Print saves to files that Render prints using the pre-printed offsets. Because
 * FORMS_PER_PAGE is 1, each form fills one page whatever the form kind.
 */
using System;
using System.Collections.Generic;
using FireFormData;
using System.Linq;
using System.IO;
using DorbeVo;
using DorbeVo.Forms2022;
using LanviLor;
using System.Reflection;

namespace LanviLor.Forms2022
{
    [FormType("W-2")]
    [FormYear(2022)]
	[Print("5208_L87B-W2-2022.pdf")]
    public class Print_5208_L87B_W2_2022 : IPrint
    {
        /// <summary>
        /// Manifest resource name used to load this template from the executing assembly on every
        /// call.
        /// </summary>
        public const string RESOURCE_NAME = "da3bdb6f-2013-4cc4-83e5-4149faff82ed";

        /// <summary>
        /// With 1, the copy loop runs once and the packing branch closes a page after every form,
        /// so every form kind gives one page per form.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Returns only the objects whose runtime type implements IW_2, in their original order; a
        /// null object throws at GetType.
        /// </summary>
        public List<IW_2> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IW_2);
            var w2Forms = objects.Where(q => type.IsAssignableFrom(q.GetType())).Select(q => (IW_2)q).ToList();
            return w2Forms;

        }

        public Stream PrintToPDF(List<object> forms, DorbeVo.PrintParameters parameters) 
        {

            var printForms = ExtractOperableItems(forms);

            // Stops with an exception when no item implements IW_2, before the template is opened.
            if (printForms.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> formsData = new List<List<FieldData>>();

            foreach (var item in printForms)
            {
                var w2 = item as FireFormData.Forms2022.W_2;

                formsData.Add(w2.ToFieldData());
            }

            // True only for FormKindEnum.Original; at a page size of 1 both branches build the
            // same pages.
            var formsDataFormatted = FillFormsData(formsData, FORMS_PER_PAGE, parameters.FormKind == DorbeVo.PrintParameters.FormKindEnum.Original);

            // Generate is given the template stream, IsDraft, and whether PrintType is Batched;
            // the loop applies the pages in order.
            var fileContent = Assembly.GetExecutingAssembly().GetManifestResourceStream(RESOURCE_NAME);
            var form = new Generate(fileContent, parameters.IsDraft, parameters.PrintType == DorbeVo.PrintParameters.PrintTypeEnum.Batched);
            foreach (var pageFormData in formsDataFormatted)
            {
                form.ApplyDataToPage(pageFormData);
            }

            // GetTempFileName creates the empty file that Save writes the PDF into.
            var path = System.IO.Path.GetTempFileName();

            form.Save(path);

            // The whole file is read into a MemoryStream and then deleted, so nothing is left on
            // disk once the method returns.
            var stream = new MemoryStream(System.IO.File.ReadAllBytes(path));
            stream.Position = 0;            
            System.IO.File.Delete(path);
            return stream;
        }

        public void Print(List<object> forms, DorbeVo.PrintParameters parameters)
        {
            var printForms = ExtractOperableItems(forms);

            if (printForms.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> formsData = new List<List<FieldData>>();

            foreach (var item in printForms)
            {
                var w2 = item as FireFormData.Forms2022.W_2;

                formsData.Add(w2.ToFieldData());
            }

            var formsDataFormatted = FillFormsData(formsData, FORMS_PER_PAGE, parameters.FormKind == DorbeVo.PrintParameters.FormKindEnum.Original);

            var fileContent = Assembly.GetExecutingAssembly().GetManifestResourceStream(RESOURCE_NAME);
            var form = new Generate(fileContent, parameters.IsDraft, parameters.PrintType == DorbeVo.PrintParameters.PrintTypeEnum.Batched);
            foreach (var pageFormData in formsDataFormatted)
            {
                form.ApplyDataToPage(pageFormData);
            }

            var paths = form.SaveToFiles();

            // Render takes the paths from SaveToFiles together with PrePrintedOffset and
            // PrePrintedSizeOffset, and PrintPdf prints them.
            var print = new Render(paths, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            print.PrintPdf();
        }

        /// <summary>
        /// Splits per-form field data into pages. Fields are cloned so each copy can be renamed
        /// without touching the source, and names containing "#" get the slot number appended.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> result = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var pageData in data)
                {
                    var resultPageData = new List<FieldData>();
                    // With a page size of 1, this adds a single copy per form, giving one page
                    // each.
                    for (var index = 1; index <= numberOfFormsPerPage; index++)
                    {
                        foreach (var fieldData in pageData)
                        {
                            var newFieldData = fieldData.Clone();
                            // "Box#" on slot 1 becomes "Box#1"; a name without "#" passes through
                            // unchanged.
                            if (newFieldData.Name.Contains("#"))
                            {
                                newFieldData.Name += index;
                            }
                            resultPageData.Add(newFieldData);
                        }
                    }
                    result.Add(resultPageData);
                }

            }
            else
            {
                // i holds the 1-based slot for the form being added to the open page.
                int i = 1;
                List<FieldData> pageData = new List<FieldData>();
                foreach (var variable in data)
                {
                    foreach (var fieldData in variable)
                    {
                        var newFieldData = fieldData.Clone();
                        if (newFieldData.Name.Contains("#"))
                        {
                            newFieldData.Name += i;
                        }
                        pageData.Add(newFieldData);
                    }

                    // At 1 this test passes after each form, so pages never hold more than one
                    // form. A larger size, such as 3, would let forms fill slots 1 to 3 before the
                    // page closes.
                    if (i >= numberOfFormsPerPage)
                    {
                        result.Add(pageData);
                        // Set to 0 since the i++ below turns it into 1 for the next page.
                        i = 0;
                        pageData = new List<FieldData>();
                    }

                    i++;
                }

                // Adds any unfinished final page; at a page size of 1 the list is always empty
                // here.
                if (pageData.Count > 0)
                {
                    result.Add(pageData);
                }
            }

            return result;
        }
    }
}
