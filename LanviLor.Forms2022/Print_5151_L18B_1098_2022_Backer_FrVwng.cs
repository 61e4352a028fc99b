/*
 * Builds a filled 1098 PDF from a mixed list of objects, using a template stored as an embedded
 * resource. PrintToPDF and Print follow the same path: ExtractOperableItems picks out the I_1098
 * items, each one becomes a field list, FillFormsData groups the lists into pages, and each group
 * goes to Generate through ApplyDataToPage in order. PrintToPDF returns the result as a memory
 * stream, while Print saves it to files and hands them to Render.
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
    /// Fills the double-sided backer front-viewing template with one recipient per page,
    /// FORMS_PER_PAGE, which it passes to FillFormsData.
    /// </summary>
    [FormType("1098")]
    [FormYear(2022)]
    [Print("5151_L18B-1098-2022-Backer-FrVwng.pdf")]
    public class Print_5151_L18B_1098_2022_Backer_FrVwng: IPrint
    {
        /// <summary>
        /// Manifest resource name of the template. If no resource matches,
        /// GetManifestResourceStream returns null and Generate receives that null.
        /// </summary>
        public const string RESOURCE_NAME =
            "71cf1f91-4ef7-4eb0-89f4-080c55c15a51";

        /// <summary>
        /// Page size for FillFormsData; names containing "#" get suffixes from 1 up to this value.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Keeps the entries whose runtime type implements I_1098, in input order. A null entry
        /// throws at GetType.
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
                // For an I_1098 that is not this concrete _1098 class, the cast yields null and
                // ToFieldData then throws NullReferenceException.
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

            // Save needs a path, so the PDF goes through a temporary file. Its bytes are copied to
            // memory before the file is deleted.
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

            // Render gets the saved file paths together with the pre-printed position and size
            // offsets from the parameters.
            Render r = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);

            r.PrintPdf();
        }

        /// <summary>
        /// Example with page size 1 and two recipients: both modes give two page lists with one
        /// recipient each, and every "#" name ends in 1, so "A#" becomes "A#1".
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> ret = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> fd in data)
                {
                    List<FieldData> temp = new List<FieldData>();

                    // Each recipient gets its own page, and the full field list is repeated once
                    // per slot. Names without "#" are repeated unchanged.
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

                    // counter holds the slot just used. At the page size the page is closed and
                    // counter restarts at 0, then rises to 1 for the next recipient.
                    if (counter >= numberOfFormsPerPage)
                    {
                        ret.Add(temp);

                        counter = 0;
                        temp = new List<FieldData>();
                    }
                    
                    counter++;
                }

                // Adds a last, partly filled page. With page size 1, temp is empty here, because
                // every recipient closes its own page.
                if (temp.Count > 0)
                {
                    ret.Add(temp);
                }
            }

            return ret;
        }
    }
}
