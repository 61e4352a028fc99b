/*
 * Turns W-2 objects into per-page field lists and fills an embedded PDF template with them.
 * PrintToPDF and Print both keep the IW_2 inputs, cast each to W_2 and call ToFieldData, group the
 * results with FillFormsData using FORMS_PER_PAGE and the Combine flag, then apply each group as a
 * page of a Generate built from the manifest resource. PrintToPDF returns the PDF in a memory
 * stream via a temporary file. Print saves per-page files and sends their paths to Render. No
 * state is kept between calls.
 */
#region

using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;

#endregion

namespace LanviLor.Forms2022
{
    [FormType("W-2")]
    [FormYear(2022)]
    [Print("5210_L3UP-W2-2022-Backer.pdf")]
    public class Print_5210_L3UP_W2_2022_Backer : IPrint
    {
        /// <summary>
        /// Manifest resource name given to GetManifestResourceStream; it has to match a resource
        /// embedded in this assembly.
        /// </summary>
        public const string RESOURCE_NAME = "148aa81e-411f-4ccc-be36-bbd67fc5d420";
        /// <summary>
        /// Per the note on FillFormsData, 0 means one form fills the whole page.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;

        #region IPrint Implementation

        public List<IW_2> ExtractOperableItems(List<object> objects)
        {
            // Inputs are kept in order when their runtime type implements IW_2; others are dropped
            // without error.
            var type = typeof(IW_2);

            var convertedReferencedForms = objects.Where(q => type.IsAssignableFrom(q.GetType()))
                .Select(q => (IW_2)q).ToList();

            return convertedReferencedForms;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var forms2022 = this.ExtractOperableItems(forms);

            // Thrown for an empty list and also when none of the inputs implements IW_2.
            if (forms2022.Count == 0)
                throw new Exception("No printable forms found");

            var data = new List<List<FieldData>>();

            foreach (var fullForm in forms2022)
            {
                var w2 = fullForm as W_2;
                data.Add(w2.ToFieldData());
            }

            // Combine FormKind selects the branch that repeats each form across slots; otherwise
            // forms fill slots in sequence.
            var filledData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combine);

            var assembly = Assembly.GetExecutingAssembly();
            Stream file = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generate = new Generate(file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Typed);

            // Each inner list from FillFormsData becomes one page, in order.
            foreach (var formData in filledData)
            {
                generate.ApplyDataToPage(formData);
            }

            // Generate saves to a path, so the PDF is written to a temporary file, read into
            // memory and deleted before the stream is returned.
            var tempPath = Path.GetTempFileName();
            generate.Save(tempPath);

            var memoryStream = new MemoryStream(File.ReadAllBytes(tempPath));
            // Rewinds so the caller starts reading at the beginning.
            memoryStream.Position = 0;
            File.Delete(tempPath);

            return memoryStream;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var forms2022 = this.ExtractOperableItems(forms);

            if (forms2022.Count == 0)
                throw new Exception("No printable forms found");

            var data = new List<List<FieldData>>();

            foreach (var fullForm in forms2022)
            {
                var form = fullForm as W_2;
                data.Add(form.ToFieldData());
            }

            var filledData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combine);

            var assembly = Assembly.GetExecutingAssembly();
            Stream file = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generate = new Generate(file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Typed);

            foreach (var formData in filledData)
            {
                generate.ApplyDataToPage(formData);
            }

            // Page files written here are passed, with the pre-printed offsets, to Render for
            // printing.
            var pagePaths = generate.SaveToFiles();

            var render = new Render(pagePaths, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }

        #endregion

        #region Private Methods

        //numberOfFormsPerPage value of 0 refers to One Form whole Page
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            // Each inner list collects all fields for one page, with "#" names suffixed by their
            // slot number.
            var mergedData = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                //write same recipients on every page
                foreach (var form in data)
                {
                    var formData = new List<FieldData>();

                    for (var i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var fieldData in form)
                        {
                            // Renaming is applied to the result of Clone rather than to fieldData
                            // itself.
                            var dataCopy = fieldData.Clone();
                            if (dataCopy.Name.Contains("#"))
                                dataCopy.Name = dataCopy.Name + i;

                            formData.Add(dataCopy);
                        }
                    }

                    mergedData.Add(formData);
                }
            }
            else
            {
                //write forms until the page is full and then go to the next page
                int indexOfFormOnPage = 1;
                var formData = new List<FieldData>();

                foreach (var form in data)
                {
                    foreach (var fieldData in form)
                    {
                        var dataCopy = fieldData.Clone();
                        if (dataCopy.Name.Contains("#"))
                            dataCopy.Name = dataCopy.Name + indexOfFormOnPage;

                        formData.Add(dataCopy);
                    }

                    // With numberOfFormsPerPage 0 the check is already true for the first form, so
                    // every form closes its own page. The index is reset to 0 and incremented back
                    // to 1, so each "#" name gets suffix 1. Example: 3 forms give 3 pages.
                    if (indexOfFormOnPage >= numberOfFormsPerPage)
                    {
                        mergedData.Add(formData);
                        indexOfFormOnPage = 0;
                        //reseting the data
                        formData = new List<FieldData>();
                    }
                    indexOfFormOnPage++;
                }

                // Catches a partly filled final page. With 0 forms per page, the loop has already
                // closed every page, so the list is empty here and nothing is added.
                if (formData.Count > 0)
                {
                    mergedData.Add(formData);

                }

            }

            return mergedData;
        }

        #endregion
    }
}
