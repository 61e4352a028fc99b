/*
 * Fills an embedded 1099-S backer template that has one form slot per page, producing either an
 * in-memory PDF or a printed document. ExtractOperableItems selects the 1099-S objects, each
 * becomes a list of field data, and FillFormsData arranges the lists into pages. A Generate
 * created from the template stream applies every page in order. PrintToPDF returns the bytes read
 * back from a temporary file, while Print passes SaveToFiles output to Render.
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
    /// Implements IPrint for the backer template named in the Print attribute; with only constants
    /// declared, calls share no state.
    /// </summary>
    [DorbeVo.FormType("1099-S")]
    [DorbeVo.FormYear(2022)]
    [DorbeVo.Print("5162_LSC-1099S-Backer-2022-FrVwng.pdf")]
    public class Print_5162_LSC_1099S_Backer_2022_FrVwng
        : IPrint
    {
        /// <summary>
        /// The template is looked up in this assembly under this name, and the resulting stream is
        /// passed to Generate with !, so the resource must exist under it.
        /// </summary>
        public const string RESOURCE_NAME = "871e7b0a-3117-4a1b-9e14-b6236ebbeb2f";
        /// <summary>
        /// With one slot, each form gets a page of its own, whatever FormKind is.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        /// <summary>
        /// Filters the input, in order, down to objects whose runtime type implements or derives
        /// from I_1099_S; a null element would throw on GetType.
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
        /// Throws when no 1099-S form is found. parameters is dereferenced through ! and must be
        /// non-null.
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
                // Each item must be the concrete _1099_S class, because ToFieldData is invoked on
                // the as result.
                _1099_S zitem = item as _1099_S;
                fieldDataToPrint.Add(zitem.ToFieldData());
            }
            // Both FillFormsData modes give one page per form here, appending 1 to each field name
            // that contains #.
            var data = FillFormsData(
                fieldDataToPrint,
                FORMS_PER_PAGE,
                (parameters!.FormKind == PrintParameters.FormKindEnum.Copy2)
            );
            var assembly = Assembly.GetExecutingAssembly();
            Stream? stream = assembly.GetManifestResourceStream(RESOURCE_NAME);
            // ApplyDataToPage receives the pages one by one in FillFormsData's order.
            var gen = new LanviLor.Generate(stream!, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
            foreach (var data_item in data)
            {
                gen.ApplyDataToPage(data_item);
            }
            //We dont have other path but to save it to an actual file, 
            //we need to delete it later as we dont need it anymore
            var tmpFileOutput = Path.GetTempFileName();
            // Save takes only a path, so the output goes through the file from GetTempFileName.
            gen.Save(tmpFileOutput!);
            // Reading the bytes into memory lets the file be deleted while the stream stays
            // usable.
            MemoryStream streamOutput = new MemoryStream(File.ReadAllBytes(tmpFileOutput));
            streamOutput.Position = 0;
            File.Delete(tmpFileOutput);
            return streamOutput;
        }

        /// <summary>
        /// Runs the same fill steps as PrintToPDF, then prints via Render with the pre-printed
        /// offsets and returns nothing.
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
            // Example with fields Name# and Amount and one slot: the page gets Name#1 and Amount.
            if (sameRecipientPerPage)
            {
                foreach (var pitem in data)
                {
                    List<DorbeVo.FieldData> fd = new();

                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var item2 in pitem)
                        {
                            // The suffix is appended to the Clone result rather than item2, which
                            // is revisited for each slot when there is more than one; renaming
                            // item2 would stack suffixes.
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
                // Example with one slot: after each form count is 1, so that form closes its page
                // with suffix 1, and count goes to 0 and then back to 1.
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
                // With one slot fd is always empty here, since every form already closed a page;
                // this branch only matters when the last page is partly filled.
                if (fd.Count > 0)
                {
                    toexport.Add(fd);
                }
            }
            return toexport;
        }
    }
}
