/*
 * Fills an embedded 1099-S PDF template laid out with three form slots per page, and either
 * returns the PDF as a stream or prints it. Input objects are filtered to 1099-S forms and each
 * one becomes field data. FillFormsData then groups those lists into pages, either repeating one
 * form in every slot or packing different forms together. A Generate built from the template
 * applies each page in turn, and the two public methods differ only in how the filled output
 * leaves: as a memory stream read from a temporary file, or through SaveToFiles and Render.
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
    /// Implements IPrint for the template named in the Print attribute; there are no instance
    /// fields, so calls are independent of one another.
    /// </summary>
    [DorbeVo.FormType("1099-S")]
    [DorbeVo.FormYear(2022)]
    [DorbeVo.Print("5162_LSC-1099S-2022-OUTPUT.pdf")]
    public class Print_5162_LSC_1099S_2022_OUTPUT
        : IPrint
    {
        /// <summary>
        /// The name under which the template is embedded in this assembly; the stream looked up
        /// with it is passed to Generate with !.
        /// </summary>
        public const string RESOURCE_NAME = "e63df766-abf3-4149-93de-65450d537739";
        /// <summary>
        /// Serves as the repeat count in Copy2 mode and as the number of different forms packed per
        /// page otherwise.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Returns, in input order, the objects whose runtime type implements or derives from
        /// I_1099_S; a null element would throw on GetType.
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
        /// Throws when no object is a 1099-S form. parameters is read through ! and must not be
        /// null.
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
                // Calls ToFieldData on the as result, so every item has to be the concrete _1099_S
                // class.
                _1099_S zitem = item as _1099_S;
                fieldDataToPrint.Add(zitem.ToFieldData());
            }
            // Copy2 gives each form its own page with its data in all three slots; other kinds put
            // up to three forms on one page.
            var data = FillFormsData(
                fieldDataToPrint,
                FORMS_PER_PAGE,
                (parameters!.FormKind == PrintParameters.FormKindEnum.Copy2)
            );
            var assembly = Assembly.GetExecutingAssembly();
            Stream? stream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // Pages go to ApplyDataToPage in the order FillFormsData produced them.
            var gen = new LanviLor.Generate(stream!, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
            foreach (var data_item in data)
            {
                gen.ApplyDataToPage(data_item);
            }
            //We dont have other path but to save it to an actual file, 
            //we need to delete it later as we dont need it anymore
            var tmpFileOutput = Path.GetTempFileName();
            // The output is written to a path, since Save takes a file name.
            gen.Save(tmpFileOutput!);
            // After the bytes are held in memory, the temporary file can be removed without
            // affecting the returned stream.
            MemoryStream streamOutput = new MemoryStream(File.ReadAllBytes(tmpFileOutput));
            streamOutput.Position = 0;
            File.Delete(tmpFileOutput);
            return streamOutput;
        }

        /// <summary>
        /// Shares PrintToPDF's fill steps, then prints via Render with the pre-printed offsets
        /// instead of returning a stream.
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
            // Example with fields Name# and Amount and three slots: the page gets Name#1, Amount,
            // Name#2, Amount, Name#3, Amount.
            if (sameRecipientPerPage)
            {
                foreach (var pitem in data)
                {
                    List<DorbeVo.FieldData> fd = new();

                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var item2 in pitem)
                        {
                            // The suffix is added to the Clone result because item2 is reused for
                            // every slot; renaming item2 would turn Name# into Name#12 on the
                            // second slot.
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
                // Example with four forms and three per page: forms one to three take suffixes 1
                // to 3 and close a page, count goes to 0 and then 1, so form four takes suffix 1.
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
                // Adds the last, partial page, which holds form four in that example; empty input
                // returns no pages.
                if (fd.Count > 0)
                {
                    toexport.Add(fd);
                }
            }
            return toexport;
        }
    }
}
