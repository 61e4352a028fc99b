/*
 * Fills the embedded W-2 PDF template from form objects and either returns the result as a stream
 * or renders it for printing. Both entry points keep the IW_2 items, turn each into a FieldData
 * list, let FillFormsData group the lists into pages, and apply the pages in order to a Generate
 * built from the resource named by RESOURCE_NAME. FORMS_PER_PAGE is 2, so two different forms
 * share a page, or in RecipientCopy mode one form's fields fill both slots of its page.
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
    [Print("5202_LW2B-2022_Output.pdf")]
    public class Print_5202_LW2B_2022_Output : IPrint
    {
        /// <summary>
        /// Name of the embedded PDF template resource; a mismatch with the executing assembly's
        /// resources breaks both print paths.
        /// </summary>
        public const string RESOURCE_NAME = "b86eaa34-04a2-4a91-bb02-ad33c144ce5b";
        /// <summary>
        /// Passed as numberOfFormsPerPage; it sets both the number of forms packed per page and the
        /// number of copies of one form in RecipientCopy mode.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;

        public List<IW_2> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IW_2);
            // Objects whose runtime type does not implement IW_2 are skipped silently; the rest
            // keep their input order.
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

            // The RecipientCopy check decides the grouping: true repeats each form across the
            // page's slots, false fills the slots with consecutive forms.
            var dataResourcesPerPage = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single);
            foreach (var fieldData in dataResourcesPerPage)
            {
                generator.ApplyDataToPage(fieldData);
            }

            // The saved temp file is loaded fully into a MemoryStream at position 0 and deleted,
            // so the returned stream does not depend on the file.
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

            // Here the output is saved as files and printed through Render using the pre-printed
            // position and size offsets instead of being returned.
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
            // Returns one FieldData list per page. With numberOfFormsPerPage = 2 and forms A, B, C
            // outside RecipientCopy, A gets suffix 1, B gets suffix 2 and page [A, B] is closed,
            // then C gets suffix 1 and is flushed after the loop, giving two pages.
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
                            // In RecipientCopy mode the loop runs twice, so "Wages#" becomes
                            // "Wages#1" then "Wages#2"; a field without "#" is added twice under
                            // the same name.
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

                    // When the counter reaches 2 the page is closed and the counter set to 0, so
                    // the increment below restarts numbering at 1 for the next page's first form.
                    if (pageFormNumber >= numberOfFormsPerPage)
                    {
                        result.Add(pageFormData);
                        pageFormNumber = 0;
                        pageFormData = new List<FieldData>();
                    }
                    pageFormNumber++;
                }
                // An odd number of forms leaves one form here, which becomes a last page with only
                // slot 1 filled; an empty list adds nothing.
                if (pageFormData.Count > 0)
                {
                    result.Add(pageFormData);
                }

            }

            return result;
        }
    }
}
