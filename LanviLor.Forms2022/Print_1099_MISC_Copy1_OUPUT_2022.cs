/*
 * Fills an embedded 1099-MISC PDF template with form data and either returns the result as an
 * in-memory PDF stream or passes it on to Render for printing. PrintToPDF and Print follow the
 * same path. ExtractOperableItems filters the input, each form becomes a FieldData list,
 * FillFormsData groups those lists into pages, and each page is applied to a Generate instance
 * built on the template. Only the final step differs: one saves through a temporary file, the
 * other hands the SaveToFiles output to Render.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Resources;
using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
    [FormType("1099-MISC")]
    [FormYear(2022)]
    [Print("1099-MISC-Copy1-OUPUT_2022.pdf")]
    public class Print_1099_MISC_Copy1_OUPUT_2022 : IPrint
    {
        /// <summary>
        /// Name of the manifest resource in the executing assembly that supplies the template; it
        /// must match the embedded resource name exactly.
        /// </summary>
        public const string RESOURCE_NAME = "9765f759-f53a-4152-a13a-c4440ca750a9";
        public const int FORMS_PER_PAGE = 2;

        public List<I_1099_MISC> ExtractOperableItems(List<object> objects)
        {
            Type wantedType = typeof(I_1099_MISC);
            // IsAssignableFrom keeps any object whose runtime type implements I_1099_MISC and
            // preserves input order; all other objects are dropped without error.
            return objects.Where(q => wantedType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_MISC)q).ToList();
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            List<I_1099_MISC> formsToPrint = ExtractOperableItems(forms);

            if (formsToPrint.Count == 0)
                throw new Exception("No printable forms found");

            List<List<FieldData>> formsFieldsData = new List<List<FieldData>>();
            foreach (I_1099_MISC form in formsToPrint)
            {
                _1099_MISC _form = form as _1099_MISC;
                formsFieldsData.Add(_form.ToFieldData());
            }
            // A Combined form kind gives every form its own page, repeated in all slots; any other
            // kind packs consecutive forms into the slots of shared pages.
            List<List<FieldData>> dataFields = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);

            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            foreach (List<FieldData> data in dataFields)
                generator.ApplyDataToPage(data);

            string tempPdfPath = Path.GetTempFileName();
            generator.Save(tempPdfPath);

            // The bytes are copied into memory so the temporary file can be deleted before
            // returning, and Position is set to 0 so the caller reads from the start.
            var ms = new MemoryStream(File.ReadAllBytes(tempPdfPath));
            ms.Position = 0;
            File.Delete(tempPdfPath);
            return ms;

        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            List<I_1099_MISC> formsToPrint = ExtractOperableItems(forms);

            if (formsToPrint.Count == 0)
                throw new Exception("No printable forms found");


            List<List<FieldData>> formsFieldsData = new List<List<FieldData>>();
            foreach (I_1099_MISC form in formsToPrint)
            {
                _1099_MISC _form = form as _1099_MISC;
                formsFieldsData.Add(_form.ToFieldData());
            }
            List<List<FieldData>> dataFields = FillFormsData(formsFieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);

            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate generator = new Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            foreach (List<FieldData> data in dataFields)
                generator.ApplyDataToPage(data);

            // Unlike PrintToPDF, this path passes the SaveToFiles result straight to Render,
            // together with the pre-printed offset values from the parameters.
            var results = generator.SaveToFiles();

            Render render = new Render(results, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);

            render.PrintPdf();


        }


        /// <summary>
        /// Turns one field list per form into one field list per page, cloning each field before
        /// any rename.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> result = new List<List<FieldData>>();
            //In case of same recipient per page, if the designated form prints #x
            //at the end of the field, the program will print as many time as the value of **numberOfFormsPerPage** follows:
            //accounts = #, for numberOfFormsPerPage = 2 => accounts1 | accounts2

            if (sameRecipientPerPage)
            {
                foreach (var p in data)
                {
                    List<FieldData> pageResult = new List<FieldData>();
                    // With numberOfFormsPerPage = 2, a form with fields 'acct#' and 'name' yields
                    // one page holding 'acct#1', 'name', 'acct#2', 'name'.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (FieldData fieldData in p)
                        {
                            FieldData clonedField = fieldData.Clone();

                            // Contains matches '#' anywhere in the name, and the slot number is
                            // appended after the whole name, so 'acct#' becomes 'acct#1'.
                            if (clonedField.Name.Contains("#"))
                                clonedField.Name = clonedField.Name + i;

                            pageResult.Add(clonedField);
                        }
                    }
                    result.Add(pageResult);
                }
            }
            else
            {
                //the designated form will detect the variables ending in "#" and print the form the times reported in the **numberOfFormsPerPage**




                int accValue = 1;


                List<FieldData> pageAcc = new List<FieldData>();

                foreach (var p in data)
                {
                    foreach (FieldData fieldData in p)
                    {
                        FieldData clonedField = fieldData.Clone();
                        if (clonedField.Name.Contains("#"))
                            clonedField.Name = clonedField.Name + accValue;

                        pageAcc.Add(clonedField);
                    }

                    // With 3 forms and 2 per page, form one fills slot 1 and form two fills slot 2
                    // and flushes the page; accValue then comes back to 1 for form three.
                    if (accValue >= numberOfFormsPerPage)
                    {
                        result.Add(pageAcc);
                        accValue = 0;
                        pageAcc = new List<FieldData>();
                    }
                    accValue++;
                }

                // Keeps a partly filled last page; in the 3-form example this adds form three's
                // page, giving two pages in all.
                if (pageAcc.Count > 0)
                    result.Add(pageAcc);

            }
            return result;
        }
    }
}
