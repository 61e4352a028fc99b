/*
 * Turns W-2 form objects into a filled PDF, either returned as an in-memory stream or sent to
 * rendering for printing. Both public entry points run the same sequence: keep the IW_2 items,
 * convert each to a list of FieldData, group those lists into pages with FillFormsData, then apply
 * each page to a Generate built from the template embedded under RESOURCE_NAME. With
 * FORMS_PER_PAGE at 1, every form lands on its own page and every "#" field gets the suffix 1.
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
    [Print("W2_Copy2-2022-FrVwng.pdf")]
    public class PrintW2_Copy2_2022_FrVwng : IPrint
    {
        /// <summary>
        /// Manifest resource name of the PDF template; both print paths load the template from the
        /// executing assembly under exactly this name.
        /// </summary>
        public const string RESOURCE_NAME = "272b07ed-7916-41ac-a2d6-aa93cf33f472";
        public const int FORMS_PER_PAGE = 1;

        public List<IW_2> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IW_2);
            // Keeps only objects whose runtime type implements IW_2, in their input order;
            // anything else is dropped without error.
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

            // Only a RecipientCopy form kind takes the branch that repeats one form's fields on
            // its page; every other kind packs separate forms onto pages.
            var dataResourcesPerPage = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.RecipientCopy);

            var assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            // The draft flag and whether PrintType is Single go to Generate; pages are applied in
            // the order FillFormsData returns them, which follows the input form order.
            var generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single);
            foreach (var fieldData in dataResourcesPerPage)
            {
                generator.ApplyDataToPage(fieldData);
            }

            // The document is saved to a new temp file, read back whole into a MemoryStream set to
            // position 0 so the caller reads from the start, and the temp file is then deleted.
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

            // Unlike PrintToPDF, this path keeps the output as files and hands them to Render with
            // the pre-printed offsets from parameters; nothing is returned.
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
            // Returns one FieldData list per page. With numberOfFormsPerPage = 1 and three forms,
            // the RecipientCopy branch makes three pages each holding its form's fields once, and
            // the other branch also makes three pages because the counter reaches the limit after
            // every form.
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
                            // The number is appended to the end of the whole name, so a field
                            // named "Wages#" becomes "Wages#1"; names without "#" are added
                            // unchanged. The rename is made on the value Clone returns, not on the
                            // entry in data.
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

                    // Once the page holds numberOfFormsPerPage forms it is closed; pageFormNumber
                    // is set to 0 so the increment below brings it back to 1 for the next page.
                    // With a limit of 1 this happens after every form.
                    if (pageFormNumber >= numberOfFormsPerPage)
                    {
                        result.Add(pageFormData);
                        pageFormNumber = 0;
                        pageFormData = new List<FieldData>();
                    }
                    pageFormNumber++;
                }
                // Flushes a partly filled last page; with a limit of 1 the list is always empty
                // here, so no extra page is added, and empty data yields no pages.
                if (pageFormData.Count > 0)
                {
                    result.Add(pageFormData);
                }

            }

            return result;
        }
    }
}
