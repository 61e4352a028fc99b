/*
 * Turns 1099-NEC form objects into filled pages of an embedded PDF template that holds one form
 * per page, and either returns the result as an in-memory PDF or sends it to Render for printing.
 * PrintToPDF and Print follow the same steps: filter the input through ExtractOperableItems,
 * convert each form to a FieldData list, group those lists into pages with FillFormsData, load the
 * template from the assembly, and apply each page to a Generate instance in order. FillFormsData
 * appends slot numbers to field names, so grouping has to happen before any page is applied.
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
    [Print("5111-1099NEC-2022_CopyB_FrVwing.pdf")]
    public class Print_5111_1099NEC_2022_CopyB_FrVwing : IPrint
    {
        /// <summary>
        /// Manifest resource name of the PDF template. GetManifestResourceStream returns null if no
        /// embedded resource has exactly this name.
        /// </summary>
        public const string RESOURCE_NAME = "bc294651-ae9f-4c0b-b931-1fff9724c665";
        /// <summary>
        /// With 1 slot per page, both branches of FillFormsData give one page per form, and every
        /// '#' field gets the suffix 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;
        /// <summary>
        /// Keeps, in input order, only the objects whose runtime type implements I_1099_NEC. A null
        /// element throws when GetType is called on it.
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

            // Input with no 1099-NEC objects stops here, before the template is opened.
            if (printable.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            // Holds one FieldData list per form, in the same order as printable.
            var dataFoundation = new List<List<FieldData>>();
            foreach (var d in printable)
            {
                var dataItem = d as _1099_NEC;
                dataFoundation.Add(dataItem.ToFieldData());
            }

            // The Vendor form kind picks the repeat-per-page branch of FillFormsData; any other
            // kind packs consecutive forms onto shared pages.
            var filledFormsData = FillFormsData(dataFoundation, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Vendor);
            var assembly = Assembly.GetExecutingAssembly();
            Stream formStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // The draft flag and whether the print type is Combined go straight to Generate.
            var generator = new Generate(formStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            // Each inner list becomes one page, applied in the order FillFormsData produced.
            foreach (var fill in filledFormsData)
            {
                generator.ApplyDataToPage(fill);
            }

            // Save writes to a path, so the PDF passes through a temporary file that is read fully
            // into memory and deleted before returning. The caller owns the returned stream, which
            // is rewound to 0.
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

            // Print does the same preparation but saves through SaveToFiles and hands those files
            // to Render, with the pre-printed offsets, instead of returning bytes.
            var resultFiles = generator.SaveToFiles();

            var render = new Render(resultFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }
        /// <summary>
        /// Builds one field list per page. A field whose name contains '#' gets its slot number
        /// appended, so each copy on a page binds to its own template field; other names are left
        /// unchanged.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var result = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                // Each form fills every slot of its own page. With 3 slots, fields 'A#' and 'B'
                // become A#1, B, A#2, B, A#3, B.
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
                // count is the 1-based slot that the current form takes on the page being built.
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
                    // A page is closed once it holds numberOfFormsPerPage forms. count is set to 0
                    // so that the increment below starts the next page at slot 1.
                    if (count >= numberOfFormsPerPage)
                    {
                        result.Add(dataOnPage);
                        count = 0;
                        dataOnPage = new List<FieldData>();
                    }
                    count++;
                }
                // A partly filled last page is kept. When the forms divide evenly into pages, this
                // list is empty and is skipped.
                if (dataOnPage.Count > 0)
                {
                    result.Add(dataOnPage);
                }
            }

            return result;
        }
    }
}
