/*
 * Turns the I_1098 items in a list of objects into pages of a 1098 PDF template read from the
 * assembly's manifest resources. Both public entry points share the same steps: filter with
 * ExtractOperableItems, convert each form with ToFieldData, group the field lists with
 * FillFormsData, then apply each group to Generate in order. They differ only at the end:
 * PrintToPDF copies the saved PDF into a MemoryStream, and Print passes SaveToFiles output to
 * Render.PrintPdf.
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
    /// Fills the duplex front-viewing template with one recipient per page,
    /// FORMS_PER_PAGE, which it passes to FillFormsData.
    /// </summary>
    [FormType("1098")]
    [FormYear(2022)]
    [Print("5151_L18B-1098-2022-FrVwng.pdf")]
    public class Print_5151_L18B_1098_2022_FrVwng: IPrint
    {
        /// <summary>
        /// Looked up with GetManifestResourceStream, which gives null when this name is not
        /// embedded in the executing assembly.
        /// </summary>
        public const string RESOURCE_NAME =
            "712dc870-75bc-4f59-a851-3de4aea99f40";

        /// <summary>
        /// Used as the slot count: fields with "#" in their name are numbered from 1 to this value
        /// within a page.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Uses IsAssignableFrom on each entry's runtime type and keeps the input order. The list
        /// must not contain nulls, since GetType would throw.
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

            // An empty input, or one with no I_1098 entries, throws here before any template is
            // opened.
            if (buffer.Count == 0)
            {
                throw new Exception("No printable forms found");
            }

            List<List<FieldData>> fData = new List<List<FieldData>>();

            foreach (I_1098 d in buffer)
            {
                // Requires the concrete _1098 type. Any other I_1098 implementation becomes null
                // and fails at ToFieldData.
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

            // GetTempFileName creates an empty file for Save to fill. The stream returned holds a
            // full copy of its bytes, so the file can be removed.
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

            // The pre-printed offsets from the parameters travel with the file list into Render.
            Render r = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);

            r.PrintPdf();
        }

        /// <summary>
        /// Worked case with page size 1 and three recipients: either mode yields three page lists,
        /// each with one recipient whose "#" names end in 1.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> ret = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> fd in data)
                {
                    List<FieldData> temp = new List<FieldData>();

                    // Same-recipient mode copies the field list once per slot, so with a page size
                    // of 1 it is copied once, with suffix 1.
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

                    // After each recipient, counter equals its slot. Reaching the page size
                    // flushes the page and resets counter to 0, and the increment below makes it 1
                    // again.
                    if (counter >= numberOfFormsPerPage)
                    {
                        ret.Add(temp);

                        counter = 0;
                        temp = new List<FieldData>();
                    }

                    counter++;
                }

                // Flushes a page that holds fewer recipients than the page size. With size 1
                // nothing remains here.
                if (temp.Count > 0)
                {
                    ret.Add(temp);
                }
            }

            return ret;
        }
    }
}
