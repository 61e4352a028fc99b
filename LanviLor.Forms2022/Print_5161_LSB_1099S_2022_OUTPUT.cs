/*
 * Fills an embedded 1099-S PDF template with three form slots per page, then either returns the
 * result as an in-memory PDF stream or passes it on to rendering and printing. Both public entry
 * points follow the same path. ExtractOperableItems keeps the 1099-S objects, each one becomes a
 * list of field data, FillFormsData groups those lists into pages, and a Generate built from the
 * template applies each group in order. They differ only at the end: PrintToPDF reads the output
 * back from a temporary file, while Print hands the SaveToFiles result to Render.
 */
using DorbeVo.Forms2022;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.IO;
using FireFormData.Forms2022;
using DorbeVo;

namespace LanviLor.Forms2022
{
    /// <summary>
    /// Implements IPrint for the template named in the Print attribute; the class has no instance
    /// state, so each call depends only on its arguments and the embedded resource.
    /// </summary>
    [DorbeVo.FormType("1099-S")]
    [DorbeVo.FormYear(2022)]
    [DorbeVo.Print("5161_LSB-1099S-2022-OUTPUT.pdf")]
    public class Print_5161_LSB_1099S_2022_OUTPUT
        : IPrint
    {
        /// <summary>
        /// The template must be embedded in this assembly under exactly this name, because the
        /// stream looked up with it is passed to Generate with !.
        /// </summary>
        public const string RESOURCE_NAME = "482044e0-ddd1-4507-8a97-17e92474bcdb";
        /// <summary>
        /// Used by FillFormsData both as the repeat count in Copy2 mode and as the page size when
        /// different forms share pages.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Keeps only the objects whose runtime type implements or derives from I_1099_S, in their
        /// original order; a null element would throw, since GetType is called on every element.
        /// </summary>
        public List<I_1099_S> ExtractOperableItems(List<Object> objects)
        {
            var eqtype = typeof(I_1099_S);
            List<I_1099_S> items = objects.Where(p => (
                eqtype.IsAssignableFrom(p.GetType())
                )).Select(q => (I_1099_S)q).ToList();
            return items;
        }

        /// <summary>
        /// Throws when no 1099-S form is present. parameters must not be null, because FormKind is
        /// read through !.
        /// </summary>
        public Stream? PrintToPDF(List<Object> forms, PrintParameters? parameters)
        {
            List<I_1099_S> items = ExtractOperableItems(forms);
            if (items.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            List<List<DorbeVo.FieldData>> fieldDataToPrint = new();
            foreach (I_1099_S item in items)
            {
                // ToFieldData is called on the as result, so each item must be the concrete
                // _1099_S class and not just any I_1099_S.
                _1099_S zitem = item as _1099_S;
                fieldDataToPrint.Add(zitem.ToFieldData());
            }
            // FormKind Copy2 gives each form its own page with its data in all three slots; any
            // other kind packs up to three different forms per page.
            var data = FillFormsData(
                fieldDataToPrint,
                FORMS_PER_PAGE,
                (parameters!.FormKind == PrintParameters.FormKindEnum.Copy2)
            );
            var assembly = Assembly.GetExecutingAssembly();
            Stream? stream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Each grouped list from FillFormsData is passed to ApplyDataToPage in the order
            // FillFormsData built them.
            var gen = new LanviLor.Generate(stream!, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
            foreach (var data_item in data)
            {
                gen.ApplyDataToPage(data_item);
            }
            //We dont have other path but to save it to an actual file, 
            //we need to delete it later as we dont need it anymore
            var tmpFileOutput = Path.GetTempFileName();
            // Save takes a file path, so the output goes through the file that GetTempFileName
            // created.
            gen.Save(tmpFileOutput!);
            // The bytes are copied into memory first, so the temporary file can be deleted while
            // the returned stream stays readable.
            MemoryStream streamOutput = new MemoryStream(File.ReadAllBytes(tmpFileOutput));
            streamOutput.Position = 0;
            File.Delete(tmpFileOutput);
            return streamOutput;
        }

        /// <summary>
        /// Follows PrintToPDF's steps up to the filled document, then sends the result to Render
        /// with the pre-printed offsets and returns nothing.
        /// </summary>
        public void Print(List<Object> forms, PrintParameters? parameters)
        {
            List<I_1099_S> items = ExtractOperableItems(forms);
            if (items.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            List<List<DorbeVo.FieldData>> fieldDataToPrint = new();
            foreach (I_1099_S item in items)
            {
                _1099_S zitem = item as _1099_S;
                fieldDataToPrint.Add(zitem.ToFieldData());
            }
            var data = FillFormsData(
                fieldDataToPrint,
                FORMS_PER_PAGE,
                (parameters!.FormKind == PrintParameters.FormKindEnum.Copy2)
            );
            var assembly = Assembly.GetExecutingAssembly();
            Stream? stream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            var gen = new LanviLor.Generate(stream!, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
            foreach (var data_item in data)
            {
                gen.ApplyDataToPage(data_item);
            }
            var tmpFileOutput = gen.SaveToFiles();
            var rendered = new Render(tmpFileOutput, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            rendered.PrintPdf();
        }

        /// <summary>
        /// Groups the field data of each form into pages.
        /// When sameRecipientPerPage is true, every form gets its own page with its data repeated
        /// numberOfFormsPerPage times; otherwise up to numberOfFormsPerPage forms share a page.
        /// Field names containing the # symbol get the position on the page appended.
        /// </summary>
        /// <param name="data"></param>
        /// <param name="numberOfFormsPerPage"></param>
        /// <param name="sameRecipientPerPage">
        /// Whether every page repeats the same recipient
        /// </param>
        /// <returns></returns>
        private List<List<DorbeVo.FieldData>> FillFormsData(List<List<DorbeVo.FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<DorbeVo.FieldData>> toexport = new();
            // Example with fields Name# and Amount and three slots: the page holds Name#1, Amount,
            // Name#2, Amount, Name#3, Amount, so fields without # appear three times.
            if (sameRecipientPerPage)
            {
                foreach (var pitem in data)
                {
                    List<DorbeVo.FieldData> fd = new();

                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var item2 in pitem)
                        {
                            // The suffix goes on the Clone result because item2 is visited once
                            // per slot; appending to item2 itself would produce names such as
                            // Name#12 on the second pass.
                            var tmpItem = item2.Clone();
                            if (tmpItem.Name.Contains("#"))
                                tmpItem.Name += i;
                            fd.Add(tmpItem);
                        }
                    }
                    toexport.Add(fd);
                }

            }
            else
            {
                // Example with five forms and three per page: forms one to three get suffixes 1, 2
                // and 3 and close the first page, count goes to 0 and is incremented back to 1, so
                // forms four and five get 1 and 2.
                int count = 1;
                List<DorbeVo.FieldData> fd = new();
                foreach (var pitem in data)
                {
                    foreach (var item2 in pitem)
                    {
                        var tmpItem = item2.Clone();
                        if (tmpItem.Name.Contains("#"))
                            tmpItem.Name += count;
                        fd.Add(tmpItem);
                    }
                    if (count >= numberOfFormsPerPage)
                    {
                        toexport.Add(fd);
                        count = 0;
                        fd = new();
                    }
                    count++;
                }
                // Adds the last, partly filled page, which holds forms four and five in that
                // example; empty input yields no pages.
                if (fd.Count > 0)
                {
                    toexport.Add(fd);
                }
            }
            return toexport;
        }
    }
}
