/*
 * Builds a filled W-2 PDF from form objects and returns it as a stream or prints it. Both entry
 * points share the same steps: keep IW_2 items, convert each to FieldData, group the field lists
 * into pages with FillFormsData, and apply those pages in order to a Generate created from the
 * embedded template named by RESOURCE_NAME. Since FORMS_PER_PAGE is 1, each form gets a page of
 * its own and every "#" field name ends in 1.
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
    [Print("5204_LW2D1-2022_Backer_FrVwing.pdf")]
    public class Print_5204_LW2D1_2022_Backer_FrVwing : IPrint
    {
        /// <summary>
        /// Embedded resource name of the template PDF; it has to match a resource in the executing
        /// assembly for either print path to work.
        /// </summary>
        public const string RESOURCE_NAME = "a2f2f00f-fd43-4f16-83cf-8978648a526c";
        /// <summary>
        /// With one slot per page, both grouping branches in FillFormsData yield exactly one page
        /// per form.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<IW_2> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IW_2);
            // Objects not implementing IW_2 are left out without error, and the kept items stay in
            // input order.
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

            // RecipientCopy selects the repeating branch; with one slot per page it lays each
            // form's fields down once, the same as the other branch.
            var dataResourcesPerPage = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single);
            foreach (var fieldData in dataResourcesPerPage)
            {
                generator.ApplyDataToPage(fieldData);
            }

            // Output is saved to a temp file, copied into a MemoryStream at position 0 for the
            // caller, and the temp file is deleted.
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

            // Instead of returning a stream, the pages are saved as files and printed via Render
            // using the pre-printed position and size offsets.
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
            // Returns one FieldData list per page. With numberOfFormsPerPage = 1 and two forms,
            // either branch returns two pages, each holding one form's fields with "#" names
            // suffixed 1.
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
                            // The suffix goes at the end of the full name, so "Wages#" becomes
                            // "Wages#1"; names without "#" are copied as they are. The rename is
                            // made on the value Clone returns.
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

                    // With a limit of 1 this fires after every form: the page is stored, the
                    // counter set to 0, and the increment below restores it to 1.
                    if (pageFormNumber >= numberOfFormsPerPage)
                    {
                        result.Add(pageFormData);
                        pageFormNumber = 0;
                        pageFormData = new List<FieldData>();
                    }
                    pageFormNumber++;
                }
                // Catches a partly filled last page; with one slot per page the list is always
                // empty here, and empty data returns no pages.
                if (pageFormData.Count > 0)
                {
                    result.Add(pageFormData);
                }

            }

            return result;
        }
    }
}
