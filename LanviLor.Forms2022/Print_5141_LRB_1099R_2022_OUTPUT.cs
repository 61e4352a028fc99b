/*
 * Fills the two-slot 1099-R template, 5141_LRB OUTPUT, with form data, placing up to two forms on
 * each page, and returns a PDF stream or prints it. PrintToPDF and Print share the same pipeline.
 * ExtractOperableItems selects the I_1099_R inputs, ToFieldData produces each form's fields, and
 * FillFormsData numbers the "#" fields by slot and groups them into pages. The pages are then
 * applied in order to a Generate object built from the embedded template. The two methods differ
 * only in output: PrintToPDF saves through a temporary file, and Print renders the saved files.
 */
using FireFormData;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using DorbeVo;

namespace LanviLor.Forms2022
{
    /// <summary>
    /// The attributes bind the class to form type "1099-R", year 2022 and the named output PDF; the
    /// template has two form slots per page.
    /// </summary>
    [FormType("1099-R")]
    [FormYear(2022)]
    [Print("5141_LRB-1099R-2022-OUTPUT.pdf")]
    public class Print_5141_LRB_1099R_2022_OUTPUT : IPrint
    {
        /// <summary>
        /// Manifest name of the embedded two-slot template, read through GetManifestResourceStream.
        /// </summary>
        public const string RESOURCE_NAME = "40b4986e-eedd-4217-bfad-fe78f36305b5";
        /// <summary>
        /// Two slots per page, so FillFormsData suffixes "#" fields with 1 or 2 and closes a page
        /// after every second form.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;
        /// <summary>
        /// Returns the input objects whose runtime type is assignable to I_1099_R, cast and in
        /// their original order; a null entry throws when GetType is called.
        /// </summary>
        public List<DorbeVo.Forms2022.I_1099_R> ExtractOperableItems(List<object> objects)
        {
            Type type = typeof(DorbeVo.Forms2022.I_1099_R);
            List<DorbeVo.Forms2022.I_1099_R> formsData = objects
                .Where(x => type.IsAssignableFrom(x.GetType()))
                .Select(x => (DorbeVo.Forms2022.I_1099_R)x)
                .ToList();
            return formsData;
        }
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            List<DorbeVo.Forms2022.I_1099_R> formsData = ExtractOperableItems(forms);
            // Nothing to lay out means no template is loaded; the caller gets an exception
            // instead.
            if (formsData.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> formsFieldData = new List<List<FieldData>>();


            foreach (DorbeVo.Forms2022.I_1099_R item in formsData)
            {
                // If an I_1099_R object is not FireFormData's _1099_R, this cast gives null, and
                // calling ToFieldData on it throws.
                FireFormData.Forms2022._1099_R concreteFor1099_R = item as FireFormData.Forms2022._1099_R;
                formsFieldData.Add(concreteFor1099_R.ToFieldData());
            }

            // Corrected forms get one page each, with the form's fields written into both slots;
            // other kinds share pages, two forms per page.
            List<List<FieldData>> data = FillFormsData(data: formsFieldData,
                numberOfFormsPerPage: FORMS_PER_PAGE,
                sameRecipientPerPage: parameters.FormKind == PrintParameters.FormKindEnum.Corrected);


            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream pdfResourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Preview is set only for SinglePreview printing, and the draft setting is passed on
            // as given.
            Generate generatedFormClass = new(pdfResourceStream: pdfResourceStream,
                isDraft: parameters.IsDraft,
                preview: parameters.PrintType == PrintParameters.PrintTypeEnum.SinglePreview);


            // Pages are applied in the order produced, so with packing, forms 1 and 2 share the
            // first page, forms 3 and 4 the second, and so on.
            foreach (List<FieldData> item in data)
            {
                generatedFormClass.ApplyDataToPage(item);
            }

            // The generated document is saved to a temporary file, copied into memory and the file
            // is removed, so no temporary file remains after a successful call.
            string outputFileName = Path.GetTempFileName();
            generatedFormClass.Save(outputFileName);
            MemoryStream ms = new MemoryStream(File.ReadAllBytes(outputFileName));
            // Puts the stream position at 0 so the caller reads from the start.
            ms.Position = 0;
            File.Delete(outputFileName);
            return ms;
        }
        public void Print(List<object> forms, PrintParameters parameters)
        {
            List<DorbeVo.Forms2022.I_1099_R> formsData = ExtractOperableItems(forms);
            if (formsData.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> formsFieldData = new List<List<FieldData>>();

            foreach (DorbeVo.Forms2022.I_1099_R item in formsData)
            {
                FireFormData.Forms2022._1099_R concreteFor1099_R = item as FireFormData.Forms2022._1099_R;
                formsFieldData.Add(concreteFor1099_R.ToFieldData());
            }

            List<List<FieldData>> data = FillFormsData(data: formsFieldData,
                numberOfFormsPerPage: FORMS_PER_PAGE,
                sameRecipientPerPage: parameters.FormKind == PrintParameters.FormKindEnum.Corrected);


            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream pdfResourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            Generate generatedFormClass = new(pdfResourceStream: pdfResourceStream,
                isDraft: parameters.IsDraft,
                preview: parameters.PrintType == PrintParameters.PrintTypeEnum.SinglePreview);


            foreach (List<FieldData> item in data)
            {
                generatedFormClass.ApplyDataToPage(item);
            }

            // The generated output is saved as a list of files, which Render prints with the
            // pre-printed offsets from the parameters.
            List<string> output = generatedFormClass.SaveToFiles();

            Render renderer = new Render(pdfFiles: output,
                parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            renderer.PrintPdf();
        }
        /// <summary>
        /// Builds per-page field lists from per-form lists. Each name containing "#" gets its slot
        /// number, 1 or 2, to address the matching copy of the form on the template page.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> pagesData = new();

            if (sameRecipientPerPage)
            {
                // In corrected mode, each form fills every slot on its own page. For a form with
                // fields "A#" and "B", the page holds A#1, B, A#2, B, so fields without "#" appear
                // once per slot under the same name.
                foreach (List<FieldData> formData in data)//multiform 
                {
                    List<FieldData> pageData = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; i++) // i- number of page
                    {
                        foreach (FieldData field in formData)//all fields set to one paper
                        {
                            // The suffix is added to what Clone returns, not to the element of
                            // formData.
                            FieldData fieldCopy = field.Clone();
                            if (fieldCopy.Name.Contains("#"))//fiels that should be printed for every person
                            {
                                fieldCopy.Name = fieldCopy.Name + i;//setting fileld name to match template
                            }
                            pageData.Add(fieldCopy);//here you add fieldwith proper value
                        }
                    }
                    pagesData.Add(pageData);
                }
            }
            else
            {
                // numberFormOnPage tracks the slot being filled. With 3 forms, form 1 gets suffix
                // 1 and form 2 gets suffix 2, and then the page is flushed. The counter is set to
                // 0 and then incremented to 1, so form 3 starts a new page in slot 1.
                int numberFormOnPage = 1;
                List<FieldData> pageData = new List<FieldData>();
                foreach (List<FieldData> formData in data)//multiform 
                {
                    foreach (FieldData field in formData)//all fields set to one paper
                    {
                        FieldData fieldCopy = field.Clone();
                        if (fieldCopy.Name.Contains("#"))//fiels that should be printed for every person
                        {
                            fieldCopy.Name = fieldCopy.Name + numberFormOnPage;//setting fileld name to match template
                        }
                        pageData.Add(fieldCopy);//here you add fieldwith proper value
                    }
                    if (numberFormOnPage >= numberOfFormsPerPage)
                    {
                        pagesData.Add(pageData);
                        numberFormOnPage = 0;
                        pageData = new List<FieldData>();
                    }
                    numberFormOnPage++;
                }
                // Adds the partly filled last page: in the 3-form example, the page holding only
                // form 3 is added here because no flush happened after it.
                if (pageData.Count > 0)
                {
                    pagesData.Add(pageData);
                }
            }
            return pagesData;
        }
    }
}
