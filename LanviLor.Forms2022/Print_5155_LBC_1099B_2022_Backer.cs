using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
    /// <summary>
    /// The FormType, FormYear and Print attributes tie this class to 1099-B, 2022 and the backer
    /// template. It builds one page per entry returned by FillFormsData.
    /// </summary>
    [FormType("1099-B")]
    [FormYear(2022)]
    [Print("5155_LBC-1099B-2022-Backer.pdf")]
    public class Print_5155_LBC_1099B_2022_Backer : IPrint
    {
        public const string RESOURCE_NAME = "2e6beb98-503f-45af-a8b6-b193e664397b";
        /// <summary>
        /// With 0, the same-recipient path gives each statement a page with an empty field list.
        /// The packing path closes a page after every statement.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;

        /// <summary>
        /// Input order is kept, and items that do not implement I_1099_B are dropped. A null entry
        /// throws, because GetType is called on it.
        /// </summary>
        public List<I_1099_B> ExtractOperableItems(List<Object> objects)
        {
            var ifaceType = typeof(I_1099_B);
            var decorated = objects.Where(q => ifaceType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_B)q).ToList();
            return decorated; 
        }

        /// <summary>
        /// Fills form data from fields from external source.
        /// </summary>
        /// <param name="forms">
        /// List of objects that implements I_1099_B interface. 
        /// The function will process all forms, but will take only implemented of that interface.
        /// </param>
        /// <returns> PDF Generation of copy provided in resource name </returns>
        /// <exception cref="Exception">
        /// Will throw an exception if there are no forms matching required format.
        /// </exception>
        public Stream PrintToPDF(List<Object> forms, PrintParameters parameters)
        {
            List<I_1099_B> forms2 = ExtractOperableItems(forms);
            if (forms2.Count == 0)
                throw new Exception("No printable forms found");

            List<List<FieldData>> fieldDatasList = new List<List<FieldData>>();
            foreach (var form in forms2)
            {
                // Each item must be the concrete FireFormData.Forms2022._1099_B. Any other
                // implementer of the interface becomes null here, and ToFieldData then fails.
                FireFormData.Forms2022._1099_B form_1099_B = form as FireFormData.Forms2022._1099_B;
                fieldDatasList.Add(form_1099_B.ToFieldData());
            }
            // NormalForm repeats one recipient on each page. Every other FormKind packs different
            // statements together.
            var filledForms = FillFormsData(fieldDatasList, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.NormalForm);
            var assembly = Assembly.GetExecutingAssembly();
            // This returns null when no resource with exactly this name is embedded in the
            // assembly.
            var resource = assembly.GetManifestResourceStream(RESOURCE_NAME);
            Generate generate = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Stripes);
            
            foreach (var filledForm in filledForms)
            {
                generate.ApplyDataToPage(filledForm);
            }

            // The PDF goes through a temp file so the bytes can be returned in memory after the
            // file is deleted.
            var tempFile = Path.GetTempFileName();
            generate.Save(tempFile);
            var returnStream = new MemoryStream(File.ReadAllBytes(tempFile));
            returnStream.Position = 0;
            File.Delete(tempFile);
            return returnStream;
        }


        /// <summary>
        /// Generates the form in PDF format and loads the output to printer.
        /// </summary>
        /// <param name="forms">
        /// List of objects that implements I_1099_B interface. 
        /// The function will process all forms, but will take only implemented of that interface.
        /// </param>
        public void Print(List<Object> forms, PrintParameters parameters)
        {
            List<I_1099_B> forms2 = ExtractOperableItems(forms);

            if (forms2.Count == 0)
                throw new Exception("No printable forms found");

            List<List<FieldData>> fieldDatasList = new List<List<FieldData>>();
            foreach (var form in forms2)
            {
                FireFormData.Forms2022._1099_B form_1099_B = form as FireFormData.Forms2022._1099_B;
                fieldDatasList.Add(form_1099_B.ToFieldData());
            }
            var filledForms = FillFormsData(fieldDatasList, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.NormalForm);
            var assembly = Assembly.GetExecutingAssembly();
            var resource = assembly.GetManifestResourceStream(RESOURCE_NAME);
            Generate generate = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Stripes);

            foreach (var filledForm in filledForms)
            {
                generate.ApplyDataToPage(filledForm);
            }

            var outputFile = generate.SaveToFiles();

            // Pre-printed offsets apply only on this printing path. PrintToPDF ignores them.
            Render render = new Render(outputFile, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }

        /// <summary>
        /// Fills the array of FieldData based on number of forms per page. 
        /// </summary>
        /// <param name="data">
        /// Data is set to be per single form, this function will figure out multiplication.
        /// </param>
        /// <param name="numberOfFormsPerPage">
        /// Allows to put multiple forms onto single page.
        /// </param>
        /// <returns>
        /// List of list of fields prepared for rendering
        /// </returns>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> fieldDataArray = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var form in data)
                {
                    var fields = new List<FieldData>();
                    // With FORMS_PER_PAGE at 0 this loop never runs. The page count still equals
                    // the statement count, but every list is empty.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var field in form)
                        {
                            FieldData fd = field.Clone();
                            // The suffix goes on the clone, because field is read again for each
                            // slot. A "#" name gets the slot number appended.
                            if (fd.Name.Contains("#"))
                                fd.Name += i;

                            fields.Add(fd);
                        }
                    }
                    fieldDataArray.Add(fields);
                }
            }
            else
            {
                var i = 1;
                var fields = new List<FieldData>();
                foreach (var form in data)
                {
                    foreach (var field in form)
                    {
                        FieldData fd = field.Clone();
                        if (fd.Name.Contains("#"))
                            fd.Name += i;

                        fields.Add(fd);
                    }
                    // With 0 this is true for every statement, so each one gets its own page with
                    // "#" names ending in 1.
                    if (i >= numberOfFormsPerPage)
                    {
                        fieldDataArray.Add(fields);
                        i = 0;
                        fields = new List<FieldData>();
                    }
                    i++;
                }

                // With 0 or 1 this never adds a page, since the list was just reset. Empty input
                // yields no pages.
                if (fields.Count > 0)
                {
                    fieldDataArray.Add(fields);
                }
            }

                return fieldDataArray;
        }

   
    }
}
