/*
 * Produces a filled 2022 W-2 PDF from a list of forms, either as an in-memory stream or as a print
 * job. Both entry points share one pipeline: filter the input down to IW_2 items, convert each to
 * field data, arrange the field lists into pages with FillFormsData, then write every page into a
 * Generate opened on the embedded template. PrintToPDF reads the saved result back through a
 * temporary file. Print hands the saved output files to Render along with the pre-printed offsets.
 */
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormData.Forms2022;
using System.IO;
using System.Linq;
using System.Collections.Generic;

namespace LanviLor.Forms2022
{

    /// <summary>
    /// These attributes label the class with form type, year and PDF name; the methods here never
    /// consult them.
    /// </summary>
    [FormType("W-2")]
    [FormYear(2022)]
    [Print("5205_L4UP-W2-2022.pdf")]
    public class Print_5205_L4UP_W2_2022 : IPrint
    {
		/// <summary>
		/// Name of the manifest resource holding the template PDF, looked up in the executing
		/// assembly by both output methods.
		/// </summary>
		public const string RESOURCE_NAME = "05b459a0-00e6-42f5-becf-f74766709530";
		/// <summary>
		/// Slots per page for FillFormsData; at 1, every form lands on its own page and every '#'
		/// field name ends in 1, whichever mode is chosen.
		/// </summary>
		public const int FORMS_PER_PAGE = 1;

		/// <summary>
		/// Filters by runtime type with IsAssignableFrom and keeps the original order; objects that
		/// do not implement IW_2 are skipped without error.
		/// </summary>
		public List<IW_2> ExtractOperableItems(List<object> objects)
        {
			var type = typeof(IW_2);
            List<IW_2> items = objects.Where(q => type.IsAssignableFrom(q.GetType())).Select(q => q as IW_2).ToList() ;
			return items;
		}

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            List<IW_2> items = ExtractOperableItems(forms);

            // Throws when filtering left nothing, before the template resource is touched.
            if (items.Count == 0) { throw new System.Exception("No printable forms found"); }


            List<List<FieldData>> data = new List<List<FieldData>>();

            foreach (var item in items)
            {
                // The conversion to field data lives on W_2, hence the cast from IW_2.
                W_2 inner = item as W_2;
                data.Add(inner.ToFieldData());
            };

            // Grouping depends on whether the caller asked for the same recipient on each page.
            List<List<FieldData>> multiple_data = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerPage);

            var assembly = System.Reflection.Assembly.GetExecutingAssembly();
   			var stream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate gen = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FillBackground);
            
            // Each page list is written to the generator in order, one call per page.
            foreach (List<FieldData> new_data in multiple_data)
            {
                gen.ApplyDataToPage(new_data);
            }
           
			// A temporary path is needed because the generator saves to a file; the bytes are
			// copied into memory and the file removed before returning.
			string fileName = Path.GetTempFileName();
			
			// Save to temp file
			gen.Save(fileName);
			
			// Create memory stream from file
			var ms = new MemoryStream(File.ReadAllBytes(fileName));
			// Resets the position so reading starts at the beginning of the PDF.
			ms.Position = 0;
			
			// Delete temp file
			File.Delete(fileName);
			
        	return ms;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            List<IW_2> items = ExtractOperableItems(forms);

            if (items.Count == 0) { throw new System.Exception("No printable forms found"); }


            List<List<FieldData>> data = new List<List<FieldData>>();

            foreach (var item in items)
            {
                W_2 inner = item as W_2;
                data.Add(inner.ToFieldData());
            };

            List<List<FieldData>> multiple_data = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerPage);

            var assembly = System.Reflection.Assembly.GetExecutingAssembly();
   			var stream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate gen = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FillBackground);
            
            foreach (List<FieldData> new_data in multiple_data)
            {
                gen.ApplyDataToPage(new_data);
            }
            
            // Here the generator's output is kept as files, and their paths are what Render
            // receives.
            List<string> outputFiles = gen.SaveToFiles();

            Render rend = new Render(outputFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            rend.PrintPdf();

        }

        /// <summary>
        /// Builds one field list per page by cloning each input field and adding a slot number to
        /// any name containing '#', which keeps copies on the same page apart; the originals are
        /// not modified.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> allThePages = new List<List<FieldData>>();

            // In same-recipient mode each form fills a whole page by itself, repeated once per
            // slot with suffixes counting up from 1.
            if (sameRecipientPerPage == true)
            {
                foreach (List<FieldData> form in data)
                {
                    List<FieldData> newPage = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (FieldData inputData in form)
                        {
                            FieldData newField = inputData.Clone();
                            if (newField.Name.Contains("#"))
                            {
                                newField.Name += i;
                            }
                            newPage.Add(newField);
                        }
                    }

                    allThePages.Add(newPage);
                }
            }
            else
            {
                // In packed mode the counter is the slot the next form takes, starting at 1.
                int numberOfFillInnedForms = 1;
                List<FieldData> newPage = new List<FieldData>();
                foreach (List<FieldData> form in data)
                {
                    foreach (FieldData inputData in form)
                    {
                        FieldData newField = inputData.Clone();
                        if (newField.Name.Contains("#"))
                        {
                            newField.Name += numberOfFillInnedForms;
                        }
                        newPage.Add(newField);
                    }


                    // Once the page holds its quota it is saved; resetting to 0 before the
                    // increment makes the next form start again at slot 1.
                    if (numberOfFillInnedForms >= numberOfFormsPerPage)
                    {
                        allThePages.Add(newPage);
                        numberOfFillInnedForms = 0;

                        newPage = new List<FieldData>();
                    }
                    numberOfFillInnedForms++;
                }

                // Adds the last page if it holds any fields; with no forms nothing is added.
                if (newPage.Count > 0)
                {
                    allThePages.Add(newPage);
                }
            }

            return allThePages;
        }
    }
}
