/*
 * Fills an embedded blank 1098-T PDF template from form objects, then either returns the result as
 * a stream or sends it to be printed. Both public entry points run the same pipeline:
 * ExtractOperableItems filters the input, each form is flattened to a field list, FillFormsData
 * groups those lists into pages, and one Generate instance applies the pages in order. PrintToPDF
 * saves through a temporary file into memory. Print passes the saved output to Render along with
 * the caller's pre-printed offsets. With FORMS_PER_PAGE at 1, both grouping modes put one form on
 * each page.
 */
using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace LanviLor.Forms2022
{
    [FormType("1098-T")]
    [FormYear(2022)]
    [Print("5181_L18TB-1098T-2022-FrVwng.pdf")]
    public class Print_5181_L18TB_1098T_2022_FrVwng : IPrint
    {
        public const string RESOURCE_NAME = "a42754da-9ac9-4ecb-b704-ea0e97b5a7a6";
        /// <summary>
        /// Number of form slots on one template page; FillFormsData uses it both as the range of
        /// "#" suffixes and as the page break point.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1098_T> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(I_1098_T);
            // Keeps only objects whose runtime type implements I_1098_T, in input order; a null
            // element would throw at q.GetType().
            var operableForms = objects.Where(q => type.IsAssignableFrom(q.GetType()))
                                       .Select(q => (I_1098_T)q).ToList();
            return operableForms;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            List<I_1098_T> operableItems = ExtractOperableItems(forms);

            // Input with no 1098-T objects fails here, before the resource is opened or any file
            // is created.
            if (operableItems.Count == 0)
                throw new Exception("No printable forms found");

            List<List<FieldData>> fields = new List<List<FieldData>>();
            foreach (I_1098_T form in operableItems)
            {
                // The as cast gives null for an I_1098_T that is not a _1098_T, so every kept item
                // must be a _1098_T for ToFieldData to run.
                _1098_T f = form as _1098_T;
                fields.Add(f.ToFieldData());
            }


            // The Recipient kind repeats each form across every slot of its own page; any other
            // kind places consecutive forms in consecutive slots.
            var filledData = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Recipient);

            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream blankForm = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generate = new Generate(blankForm, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Background);

            foreach (var entry in filledData)
            {
                // Pages are applied in the order FillFormsData returns them, which follows the
                // order of the input forms.
                generate.ApplyDataToPage(entry);
            }

            // GetTempFileName creates the file that Save writes into; copying its bytes into
            // memory lets the file be deleted before the stream is returned.
            var output = Path.GetTempFileName();
            generate.Save(output);

            var outputStream = new MemoryStream(File.ReadAllBytes(output));
            outputStream.Position = 0;
            File.Delete(output);
            return outputStream;
        }


        public void Print(List<object> forms, PrintParameters parameters)
        {
            List<I_1098_T> operableItems = ExtractOperableItems(forms);

            if (operableItems.Count == 0)
                throw new Exception("No printable forms found");

            List<List<FieldData>> fields = new List<List<FieldData>>();
            foreach (I_1098_T form in operableItems)
            {
                _1098_T f = form as _1098_T;
                fields.Add(f.ToFieldData());
            }


            var filledData = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Recipient);

            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream blankForm = assembly.GetManifestResourceStream(RESOURCE_NAME);

            var generate = new Generate(blankForm, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Background);

            foreach (var entry in filledData)
            {
                generate.ApplyDataToPage(entry);
            }

            // Up to this point Print matches PrintToPDF; only the output step differs, going
            // through SaveToFiles and Render instead of a returned stream.
            var output = generate.SaveToFiles();
            var print = new Render(output, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            print.PrintPdf();
        }

        /// <summary>
        /// Returns one field list per page, where each field name containing "#" gets the number of
        /// its slot. For example, with one slot a field "A#" becomes "A#1" on every page in either
        /// mode.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> dataFilled = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> pageData in data)
                {
                    List<FieldData> pageFilled = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (FieldData field in pageData)
                        {
                            // Cloning is needed because the same source field can be added once
                            // per slot, and renaming the original would stack suffixes.
                            FieldData copy = field.Clone();
                            // Names without "#" are copied unchanged, so with several slots they
                            // would appear more than once on a page under the same name.
                            if (copy.Name.Contains("#"))
                            {
                                copy.Name += i;
                            }
                            pageFilled.Add(copy);
                        }
                    }
                    dataFilled.Add(pageFilled);
                }
            }
            else
            {
                int i = 1;
                List<FieldData> pageFilled = new List<FieldData>();
                foreach (List<FieldData> pageData in data)
                {
                    foreach (FieldData field in pageData)
                    {
                        FieldData copy = field.Clone();
                        if (copy.Name.Contains("#"))
                        {
                            copy.Name += i;
                        }
                        pageFilled.Add(copy);
                    }

                    // With one slot, i is 1 after every form, so each form closes its page; i is
                    // reset to 0 and then raised back to 1 for the next form.
                    if (i >= numberOfFormsPerPage)
                    {
                        dataFilled.Add(pageFilled);
                        i = 0;
                        pageFilled = new List<FieldData>();
                    }
                    i++;
                }
                // Adds a trailing partly filled page; with one slot per page nothing is left here.
                if (pageFilled.Count > 0)
                {
                    dataFilled.Add(pageFilled);
                }
            }
            return dataFilled;
        }
    }
}
