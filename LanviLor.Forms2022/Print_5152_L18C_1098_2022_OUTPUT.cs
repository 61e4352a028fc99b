/*
 * Creates 1098 PDF output for the I_1098 items in a list of objects, using an embedded template
 * and a page size of two. Both entry points filter with ExtractOperableItems, convert each form
 * with ToFieldData, and group the results with FillFormsData. They then feed every group to one
 * Generate through ApplyDataToPage. PrintToPDF returns a memory copy of the saved PDF, and Print
 * sends the SaveToFiles paths to Render.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using FireFormData;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
    /// <summary>
    /// Fills the output template with two recipients per page,
    /// FORMS_PER_PAGE, which it passes to FillFormsData.
    /// </summary>
    [FormType("1098")]
    [FormYear(2022)]
    [Print("5152_L18C-1098-2022-OUTPUT.pdf")]
    public class Print_5152_L18C_1098_2022_OUTPUT: IPrint
    {
        /// <summary>
        /// Manifest resource name of the template. GetManifestResourceStream returns null for a
        /// name that is not embedded.
        /// </summary>
        public const string RESOURCE_NAME =
            "e0ef1551-a2bd-4d7f-8cdd-31ce888c164c";

        /// <summary>
        /// Two slots per page: "#" field names end in 1 or 2 depending on the slot they fill.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;

        /// <summary>
        /// Keeps entries assignable to I_1098 in input order. A null entry throws at GetType.
        /// </summary>
        public List<I_1098> ExtractOperableItems(List<object> objects)
        {
            Type type = typeof(I_1098);

            List<I_1098> ops = objects
                .Where(q => type.IsAssignableFrom(q.GetType()))
                .Select(q => (I_1098)q).ToList();

            return ops;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            List<I_1098> buffer = ExtractOperableItems(forms);

            if (buffer.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> fData = new List<List<FieldData>>();

            foreach (I_1098 d in buffer)
            {
                // An I_1098 that is not the concrete _1098 class gives null here, and ToFieldData
                // then throws.
                FireFormData.Forms2022._1098 form = d as FireFormData.Forms2022._1098;

                fData.Add(form.ToFieldData());
            }

            var fGroups = FillFormsData(fData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerPage);

            Assembly assembly = Assembly.GetExecutingAssembly();

            Stream ins = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate g = new Generate(ins, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.RGB);

            foreach (var f in fGroups)
            {
                g.ApplyDataToPage(f);
            }

            // The PDF is saved to a temporary file, its bytes are copied into the returned
            // MemoryStream, and the file is deleted.
            string file = Path.GetTempFileName();
            g.Save(file);

            MemoryStream ret = new MemoryStream(File.ReadAllBytes(file));
            ret.Position = 0;

            File.Delete(file);

            return ret;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            List<I_1098> buffer = ExtractOperableItems(forms);

            if (buffer.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> fData = new List<List<FieldData>>();

            foreach (I_1098 d in buffer)
            {
                FireFormData.Forms2022._1098 form = d as FireFormData.Forms2022._1098;

                fData.Add(form.ToFieldData());
            }

            var fGroups = FillFormsData(fData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerPage);

            Assembly assembly = Assembly.GetExecutingAssembly();

            Stream ins = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate g = new Generate(ins, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.RGB);

            foreach (var f in fGroups)
            {
                g.ApplyDataToPage(f);
            }

            List<string> files = g.SaveToFiles();

            // Render gets the saved files and the pre-printed position and size offsets.
            Render r = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);

            r.PrintPdf();
        }

        /// <summary>
        /// Example with page size 2 and three recipients R1, R2, R3 in separate mode: page one
        /// holds R1 with "#1" names and R2 with "#2" names, and page two holds R3 alone with "#1"
        /// names.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> ret = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> fd in data)
                {
                    List<FieldData> temp = new List<FieldData>();

                    // Same-recipient mode fills both slots with the same recipient: its fields
                    // appear twice, with "#" names ending in 1 and then 2.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (FieldData f in fd)
                        {
                            FieldData lF = f.Clone();

                            if (lF.Name.Contains("#"))
                            {
                                lF.Name += i;
                            }

                            temp.Add(lF);
                        }
                    }

                    ret.Add(temp);
                }
            }
            else
            {
                int counter = 1;
                List<FieldData> temp = new List<FieldData>();

                foreach (List<FieldData> fd in data)
                {
                    foreach (FieldData f in fd)
                    {
                        FieldData lF = f.Clone();

                        if (lF.Name.Contains("#"))
                        {
                            lF.Name += counter;
                        }

                        temp.Add(lF);
                    }

                    // The first recipient leaves counter at 1, below 2, so it rises to 2. The
                    // second then reaches the page size, closes the page, and counter resets to 0,
                    // then to 1.
                    if (counter >= numberOfFormsPerPage)
                    {
                        ret.Add(temp);

                        counter = 0;
                        temp = new List<FieldData>();
                    }

                    counter++;
                }

                // An odd recipient count leaves one recipient in temp, which becomes a half-filled
                // last page.
                if (temp.Count > 0)
                {
                    ret.Add(temp);
                }
            }

            return ret;
        }
    }
}
