/*
 * Fills an embedded 1099-NEC PDF template that holds three forms per page, and either returns the
 * result as an in-memory PDF or prints it through Render. PrintToPDF and Print both select the
 * I_1099_NEC objects, turn each into a FieldData list, and group those lists into pages with
 * FillFormsData. Each page is then applied, in order, to a Generate instance built over the
 * template stream. Grouping has to come first, because it appends slot numbers to '#' field names.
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
    [Print("5111-1099NEC-2022_CopyB_Output.pdf")]
    public class Print_5111_1099NEC_2022_CopyB_Output : IPrint
    {
        /// <summary>
        /// Manifest resource name of the template. GetManifestResourceStream returns null if no
        /// embedded resource has this name.
        /// </summary>
        public const string RESOURCE_NAME = "13135680-567b-47ce-af8f-8ed393ec1e22";
        /// <summary>
        /// Number of form slots on one template page; FillFormsData uses it for its '#' suffixes 1
        /// to 3.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;
        /// <summary>
        /// Filters by runtime type against I_1099_NEC and keeps input order. A null element throws
        /// on GetType.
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

            // An empty selection throws before any resource or file is touched.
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

            // The Vendor form kind fills all three slots of a page with the same form; any other
            // kind places up to three different forms on each page.
            var filledFormsData = FillFormsData(dataFoundation, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Vendor);
            var assembly = Assembly.GetExecutingAssembly();
            Stream formStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // IsDraft and whether the print type is Combined are passed unchanged to Generate.
            var generator = new Generate(formStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            foreach (var fill in filledFormsData)
            {
                generator.ApplyDataToPage(fill);
            }

            // Save needs a path, so the PDF goes through a temporary file, is read back into a
            // MemoryStream, and the file is deleted. The stream is rewound so the caller reads
            // from the start.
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

            // Same preparation as PrintToPDF, but the output goes to files that Render prints
            // using the pre-printed position and size offsets.
            var resultFiles = generator.SaveToFiles();

            var render = new Render(resultFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }
        /// <summary>
        /// Returns one field list per page. A name containing '#' gets its slot number appended so
        /// each copy lands in its own template field.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var result = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                // Vendor branch: each form gives exactly one page with its fields repeated for
                // slots 1, 2 and 3. A field without '#' is added three times under the same name.
                foreach (var item in data)
                {
                    var newSet = new List<FieldData>();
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
                // Trace with 4 forms: forms 1 to 3 get suffixes 1, 2 and 3 and close page one;
                // count drops to 0, then rises to 1, so form 4 gets suffix 1 on page two.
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
                    // When the page reaches its slot count it is stored, and a new list starts for
                    // the next form.
                    if (count >= numberOfFormsPerPage)
                    {
                        result.Add(dataOnPage);
                        count = 0;
                        dataOnPage = new List<FieldData>();
                    }
                    count++;
                }
                // Emits the last partial page, such as the single-form page two in the trace
                // above. It is skipped when the count of forms is a multiple of three.
                if (dataOnPage.Count > 0)
                {
                    result.Add(dataOnPage);
                }
            }

            return result;
        }
    }
}
