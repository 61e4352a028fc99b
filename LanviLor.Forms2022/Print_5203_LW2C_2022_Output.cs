/*
 * Produces a filled W-2 PDF from form objects, returned as a stream or printed. Each entry point
 * filters the input to IW_2, converts every form to FieldData, uses FillFormsData to split the
 * field lists into pages, and writes those pages in order into a Generate loaded from the embedded
 * template named by RESOURCE_NAME. FORMS_PER_PAGE is 2: outside RecipientCopy mode consecutive
 * forms pair up on a page, and in that mode each form fills both slots of its own page.
 */
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormData.Forms2022;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace LanviLor.Forms2022
{
    [FormType("W-2")]
    [FormYear(2022)]
    [Print("5203_LW2C-2022_Output.pdf")]
    public class Print_5203_LW2C_2022_Output : IPrint
    {
        /// <summary>
        /// Manifest resource name of the template PDF; both PrintToPDF and Print load it from the
        /// executing assembly by this exact name.
        /// </summary>
        public const string RESOURCE_NAME = "de28ddc2-deab-4c3e-93c2-d716fffcb5de";
        /// <summary>
        /// Two slots per page; FillFormsData numbers "#" fields 1 or 2 according to the slot they
        /// go into.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;

        public List<IW_2> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IW_2);
            // Filters by runtime type against IW_2 and keeps input order, so non-W-2 objects never
            // reach the page builder.
            var operableForms = objects.Where(q => type.IsAssignableFrom(q.GetType())).Select(q=>(IW_2)q).ToList();
            return operableForms;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var operableForms = ExtractOperableItems(forms);
            if (operableForms.Count == 0) // no forms found
            {
                throw new Exception("No printable forms found");
            }

            var formsFieldsData = new List<List<FieldData>>();

            foreach (var form in operableForms)
            {
                var formData = (form as W_2);
                formsFieldsData.Add(formData.ToFieldData());
            }

            // RecipientCopy kind means one form per page repeated in both slots; any other kind
            // pairs distinct forms.
            var dataResourcesPerPage = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single);
            foreach (var fieldData in dataResourcesPerPage)
            {
                generator.ApplyDataToPage(fieldData);
            }

            // Generated output goes to a temp file that is read back into a MemoryStream at
            // position 0 and then removed.
            var returnFile = Path.GetTempFileName();
            generator.Save(returnFile);

            var returnStream = new MemoryStream(File.ReadAllBytes(returnFile));
            returnStream.Position = 0;
            File.Delete(returnFile);

            return returnStream;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var operableForms = ExtractOperableItems(forms);
            if (operableForms.Count == 0) // no forms found
            {
                throw new Exception("No printable forms found");
            }

            var formsFieldsData = new List<List<FieldData>>();

            foreach (var form in operableForms)
            {
                var formData = (form as W_2);
                formsFieldsData.Add(formData.ToFieldData());
            }

            var dataResourcesPerPage = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single);
            foreach (var fieldData in dataResourcesPerPage)
            {
                generator.ApplyDataToPage(fieldData);
            }

            // This path saves the generated pages as files and sends them to Render with the
            // pre-printed offsets; the caller gets no stream.
            var resultFiles = generator.SaveToFiles();
            
            var renderer = new Render(resultFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            renderer.PrintPdf();
        }

        /// <summary>
        /// Prepare fields for the form. If both sameRecipientPerPage = true and numberOfFormsPerPage > 1
        /// all parameters in data list must be without #. Code will add right number/unique symbol for each form on the page
        /// </summary>
        /// <param name="data"></param>
        /// <param name="numberOfFormsPerPage"></param>
        /// <param name="sameRecipientPerPage"></param>
        /// <returns></returns>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            // Returns one FieldData list per page. Outside RecipientCopy with forms A, B, C and
            // two slots, page one holds A with suffix 1 and B with suffix 2, and page two holds
            // only C with suffix 1.
            var result = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                // when same Recipient Per Page for every form contains its own data on a single page. 
                foreach (var formData in data)
                {
                    var pageFormData = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var field in formData)
                        {
                            var newData = field.Clone();
                            // The slot number goes on the end of the name: "Wages#" becomes
                            // "Wages#1" in the first pass and "Wages#2" in the second; fields
                            // without "#" appear twice unchanged.
                            if (newData.Name.Contains("#"))
                            {
                                newData.Name = newData.Name + i;
                            }
                            pageFormData.Add(newData);
                        }
                    }
                    result.Add(pageFormData);
                }
            }
            else
            {
                // when different recipients is on each form of the page
                int pageFormNumber = 1;
                var pageFormData = new List<FieldData>();
                foreach (var formData in data)
                {
                    foreach (var field in formData)
                    {
                        var newData = field.Clone();
                        if (newData.Name.Contains("#"))
                        {
                            newData.Name = newData.Name + pageFormNumber;
                        }
                        pageFormData.Add(newData);
                    }

                    // After the second form the page is stored and the counter reset to 0; the
                    // increment below then gives the next form slot 1.
                    if (pageFormNumber >= numberOfFormsPerPage)
                    {
                        result.Add(pageFormData);
                        pageFormNumber = 0;
                        pageFormData = new List<FieldData>();
                    }
                    pageFormNumber++;
                }
                // Stores a last page holding a single form when the count is odd; with no forms
                // nothing is added.
                if (pageFormData.Count > 0)
                {
                    result.Add(pageFormData);
                }

            }

            return result;
        }
    }
}
