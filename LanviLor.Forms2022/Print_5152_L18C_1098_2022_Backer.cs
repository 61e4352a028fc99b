/*
 * Produces 1098 output from a mixed object list, filling an embedded PDF template through
 * Generate. PrintToPDF and Print run the same pipeline: keep the I_1098 items, turn each into
 * FieldData with ToFieldData, group them per page in FillFormsData, and call ApplyDataToPage once
 * per group. PrintToPDF then reads the saved file back into memory and deletes it; Print gives the
 * saved file paths to Render and prints.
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
    /// Fills the backer stock template, which is loaded from the embedded resource below.
    /// FillFormsData is passed FORMS_PER_PAGE.
    /// </summary>
    [FormType("1098")]
    [FormYear(2022)]
    [Print("5152_L18C-1098-2022-Backer.pdf")]
    public class Print_5152_L18C_1098_2022_Backer: IPrint
    {
        /// <summary>
        /// Name of the embedded template. A name with no match makes GetManifestResourceStream
        /// return null, which is passed straight to Generate.
        /// </summary>
        public const string RESOURCE_NAME =
            "4978e0c1-15cb-4f52-ae66-d294a2c65026";

        /// <summary>
        /// With 0, the slot loop in FillFormsData runs no times in same-recipient mode, and in the
        /// other mode every recipient closes its own page.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;

        /// <summary>
        /// Filters by runtime type with IsAssignableFrom, preserving order. A null entry throws
        /// when GetType is called.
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
                // An I_1098 that is not the concrete _1098 class turns into null here and throws
                // at ToFieldData.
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

            // The generated PDF is saved to a temporary file, copied whole into a MemoryStream,
            // and the file is then deleted.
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

            // Render is given the file list plus the pre-printed position and size offsets.
            Render r = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);

            r.PrintPdf();
        }

        /// <summary>
        /// Traced with page size 0 and two recipients: same-recipient mode returns two empty lists,
        /// while the other mode returns two lists of one recipient each, with "#" names ending in
        /// 1.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> ret = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (List<FieldData> fd in data)
                {
                    List<FieldData> temp = new List<FieldData>();

                    // For loop from 1 to numberOfFormsPerPage; with 0 it does not execute, so temp
                    // stays empty for each recipient.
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

                    // Starting at 1, counter already meets a size of 0 after the first recipient.
                    // Each recipient therefore flushes a page, and counter goes 0, then back to 1.
                    if (counter >= numberOfFormsPerPage)
                    {
                        ret.Add(temp);

                        counter = 0;
                        temp = new List<FieldData>();
                    }
                    
                    counter++;
                }

                // Any leftover recipients form a final short page; when every recipient has
                // flushed, temp is empty and nothing is added.
                if (temp.Count > 0)
                {
                    ret.Add(temp);
                }
            }

            return ret;
        }
    }
}
