/*
 * Fills a 1098 PDF template, loaded from the embedded resource named by RESOURCE_NAME, with the
 * I_1098 items found in a list of objects. PrintToPDF and Print share one sequence:
 * ExtractOperableItems, ToFieldData per form, FillFormsData to form pages, and one ApplyDataToPage
 * call per page group on a single Generate instance. PrintToPDF ends by returning the saved PDF as
 * a memory stream, while Print renders the files saved by SaveToFiles.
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
    /// Fills the single-sided backer template with one recipient per page,
    /// FORMS_PER_PAGE, which it passes to FillFormsData.
    /// </summary>
    [FormType("1098")]
    [FormYear(2022)]
    [Print("5152_L18C-1098-2022-Backer-FrVwng.pdf")]
    public class Print_5152_L18C_1098_2022_Backer_FrVwng: IPrint
    {
        /// <summary>
        /// Passed to GetManifestResourceStream; an unmatched name yields null rather than an
        /// exception, and Generate receives it.
        /// </summary>
        public const string RESOURCE_NAME =
            "b3440adf-a011-4ff1-a0bb-8667f109db4b";

        /// <summary>
        /// Slot count per page; "#" field names receive suffixes starting at 1 and ending at this
        /// value.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Returns the I_1098 entries in the order given. Each entry must be non-null, because
        /// GetType is called on it.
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
                // The cast needs the concrete _1098 type; otherwise form is null and ToFieldData
                // throws NullReferenceException.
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

            // Save writes to a path, so the PDF is routed through a temp file whose contents are
            // loaded into memory before the file is deleted.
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

            // File paths from SaveToFiles go to Render with the pre-printed position and size
            // offsets.
            Render r = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);

            r.PrintPdf();
        }

        /// <summary>
        /// With page size 1 and two recipients, both branches return two page lists, one recipient
        /// each; a "#" name such as "A#" becomes "A#1".
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> ret = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> fd in data)
                {
                    List<FieldData> temp = new List<FieldData>();

                    // Copies the recipient's fields once per slot, giving each copy its slot
                    // number. Fields without "#" are copied without change.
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

                    // counter records the slot given to the recipient just added. Once it reaches
                    // the page size, the page is stored and counter is reset so the next recipient
                    // starts at slot 1.
                    if (counter >= numberOfFormsPerPage)
                    {
                        ret.Add(temp);

                        counter = 0;
                        temp = new List<FieldData>();
                    }
                    
                    counter++;
                }

                // Stores a final page that is not full. With a page size of 1, temp is always
                // empty by this point.
                if (temp.Count > 0)
                {
                    ret.Add(temp);
                }
            }

            return ret;
        }
    }
}
