/*
 * Produces the one-form-per-page 1099-NEC output from an embedded PDF template, either as a
 * returned PDF stream or as a print job through Render. Both public entry points share the same
 * pipeline. ExtractOperableItems picks the 1099-NEC objects, each form becomes a FieldData list,
 * FillFormsData groups and suffixes those lists per page, and each page is applied to a Generate
 * instance in sequence. Print differs only at the end, where it hands saved files to Render
 * instead of returning bytes.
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
    [Print("5112-1099NEC-2022_Copy2_FrVwing.pdf")]
    public class Print_5112_1099NEC_2022_Copy2_FrVwing : IPrint
    {
        /// <summary>
        /// Embedded resource name passed to GetManifestResourceStream. If no resource matches, that
        /// call returns null.
        /// </summary>
        public const string RESOURCE_NAME = "85699860-a5a2-4a73-ba01-7a9fdb3af104";
        /// <summary>
        /// With one slot per page, each form fills its own page, and every '#' field name ends in 1
        /// in either branch of FillFormsData.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;
        /// <summary>
        /// Returns the elements whose runtime type implements I_1099_NEC, in input order. A null
        /// element throws at GetType.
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

            // Throws before opening the template when nothing in the input is a 1099-NEC.
            if (printable.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            // Holds one FieldData list per form, in the same order as the filtered input.
            var dataFoundation = new List<List<FieldData>>();
            foreach (var d in printable)
            {
                var dataItem = d as _1099_NEC;
                dataFoundation.Add(dataItem.ToFieldData());
            }

            // Passes true for the Vendor form kind, which selects the branch that repeats each
            // form across the page's slots.
            var filledFormsData = FillFormsData(dataFoundation, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Vendor);
            var assembly = Assembly.GetExecutingAssembly();
            Stream formStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Generate receives the draft flag and whether the print type is Combined.
            var generator = new Generate(formStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Combined);

            // Pages are applied in the order FillFormsData produced them, which follows the input
            // order of the forms.
            foreach (var fill in filledFormsData)
            {
                generator.ApplyDataToPage(fill);
            }

            // The PDF is written to a temporary file, read fully into memory, and the file is
            // deleted. The returned stream starts at position 0 and belongs to the caller.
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

            // Saves the generated pages as files for Render, which prints them using the
            // pre-printed position and size offsets.
            var resultFiles = generator.SaveToFiles();

            var render = new Render(resultFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }
        /// <summary>
        /// Builds per-page field lists. Names containing '#' get the slot number appended so that
        /// repeated forms on one page map to distinct template fields.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var result = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                // One page per form, holding a copy of its fields for every slot from 1 to
                // numberOfFormsPerPage.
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
                // Slot number, starting at 1, for the next form placed on the current page.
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
                    // With 1 slot per page this is true after every form. count goes to 0 and then
                    // back to 1, so every page uses suffix 1.
                    if (count >= numberOfFormsPerPage)
                    {
                        result.Add(dataOnPage);
                        count = 0;
                        dataOnPage = new List<FieldData>();
                    }
                    count++;
                }
                // Keeps any unfinished page at the end. With one slot per page, this list is
                // always empty by this point.
                if (dataOnPage.Count > 0)
                {
                    result.Add(dataOnPage);
                }
            }

            return result;
        }
    }
}
