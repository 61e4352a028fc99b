/*
 * Applies 1099-NEC form data to an embedded PDF template and either returns the PDF as a stream or
 * prints it through Render. PrintToPDF and Print both filter the input to I_1099_NEC objects, turn
 * each into a FieldData list, and group those lists into pages with FillFormsData. Each page is
 * then applied, in order, to a Generate instance over the template. FORMS_PER_PAGE is 0 here, and
 * the FillFormsData branches react to that as traced below.
 */
using System.Collections.Generic;
using System.IO;
using System;
using System.Reflection;
using System.Linq;
using DorbeVo.Forms2022;
using DorbeVo;
using FireFormData.Forms2022;
namespace LanviLor.Forms2022
{
    [FormType("1099-NEC")]
    [FormYear(2022)]
    [Print("5112-1099NEC-2022_CopyC_Backer.pdf")]
    public class Print_5112_1099NEC_2022_CopyC_Backer : IPrint
    {
        /// <summary>
        /// Name of the embedded PDF template. GetManifestResourceStream returns null when no
        /// resource has this name.
        /// </summary>
        public const string RESOURCE_NAME = "b0533f16-0b76-48f9-b3b3-d46dcc47b8e0";
        /// <summary>
        /// Passed to FillFormsData as the slot count per page.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;
        /// <summary>
        /// Keeps only the objects whose runtime type implements I_1099_NEC, in input order. A null
        /// element throws on GetType.
        /// </summary>
        public List<I_1099_NEC> ExtractOperableItems(List<object> objects)
        {
            var printableType = typeof(I_1099_NEC);
            var printable = objects.Where(q => printableType.IsAssignableFrom(q.GetType()))
                .Select(q => (I_1099_NEC)q)
                .ToList<I_1099_NEC>();

            return printable;
        }
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var printable = ExtractOperableItems(forms);

            // Throws when the input holds no 1099-NEC object, before any template or file is used.
            if (printable.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            // Holds one FieldData list per form, in the filtered order.
            var dataFoundation = new List<List<FieldData>>();
            foreach (var d in printable)
            {
                var dataItem = d as _1099_NEC;
                dataFoundation.Add(dataItem.ToFieldData());
            }

            // The Vendor form kind selects the repeat-per-page branch; any other kind selects the
            // packing branch.
            var filledFormsData = FillFormsData(dataFoundation, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Vendor);
            var assembly = Assembly.GetExecutingAssembly();
            Stream formStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Generate is built over the template stream with the draft flag and whether the print
            // type is Combined.
            var generator = new Generate(formStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            foreach (var fill in filledFormsData)
            {
                // Each list from FillFormsData is applied as one page, in order.
                generator.ApplyDataToPage(fill);
            }

            // The output is saved to a temporary file, copied into memory, and the file is
            // deleted. The stream is rewound to 0 for the caller, who owns it.
            var resultFile = Path.GetTempFileName();
            generator.Save(resultFile);

            var resultStream = new MemoryStream(File.ReadAllBytes(resultFile));
            resultStream.Position = 0;
            File.Delete(resultFile);
            return resultStream;
        }
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var printable = ExtractOperableItems(forms);

            if (printable.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var dataFoundation = new List<List<FieldData>>();
            foreach (var d in printable)
            {
                var dataItem = d as _1099_NEC;
                dataFoundation.Add(dataItem.ToFieldData());
            }

            var filledFormsData = FillFormsData(dataFoundation, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Vendor);
            var assembly = Assembly.GetExecutingAssembly();
            Stream formStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            var generator = new Generate(formStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            foreach (var fill in filledFormsData)
            {
                generator.ApplyDataToPage(fill);
            }

            // Print saves to files instead and passes them to Render along with the pre-printed
            // position and size offsets.
            var resultFiles = generator.SaveToFiles();

            var render = new Render(resultFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }
        /// <summary>
        /// Returns field lists, one per page. Names containing '#' get a slot number appended.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var result = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach (var item in data)
                {
                    var newSet = new List<FieldData>();
                    // With numberOfFormsPerPage 0, this loop runs zero times, so each form adds an
                    // empty field list as its page.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var field in item)
                        {
                            var newField = field.Clone(); // Ensure each page/version has it's own copy of the field data
                            if (newField.Name.Contains("#"))
                            {
                                newField.Name += i;
                            }
                            newSet.Add(newField);
                        }
                    }
                    result.Add(newSet);
                }
            }
            else
            {
                // Slot number, starting at 1, for the form being placed.
                int count = 1;
                var dataOnPage = new List<FieldData>();
                foreach (var item in data)
                {
                    foreach (var field in item)
                    {
                        var newField = field.Clone(); // Ensure each page/version has it's own copy of the field data
                        if (newField.Name.Contains("#"))
                        {
                            newField.Name += count;
                        }

                        dataOnPage.Add(newField);
                    }
                    // With a limit of 0, this is true after every form: each form gets its own
                    // page, count resets to 0 and then rises to 1, so every suffix is 1.
                    if (count >= numberOfFormsPerPage)
                    {
                        result.Add(dataOnPage);
                        count = 0;
                        dataOnPage = new List<FieldData>();
                    }
                    count++;
                }
                // Adds a final partial page. Under a limit of 0 this list is always empty here.
                if (dataOnPage.Count > 0)
                {
                    result.Add(dataOnPage);
                }
            }

            return result;
        }
    }
}
