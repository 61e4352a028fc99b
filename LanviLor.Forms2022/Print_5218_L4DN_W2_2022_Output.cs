/*
 * Fills a 2022 W-2 template that holds four forms per page and returns the result as a PDF stream
 * or sends it to print. Each public method filters the input down to IW_2 items, turns each into
 * field data, and lets FillFormsData lay those lists out four to a page. Each page list is then
 * applied to a Generate built on the embedded template. PrintToPDF copies the saved PDF into
 * memory through a temporary file, and Print passes saved output files to Render.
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
    /// Attributes giving form type, year and template file name; the code in this class does not
    /// read them.
    /// </summary>
    [FormType("W-2")]
    [FormYear(2022)]
    [Print("5218_L4DN-W2-2022_Output.pdf")]
    public class Print_5218_L4DN_W2_2022_Output : IPrint
    {
		/// <summary>
		/// Name of the embedded template resource read from the executing assembly.
		/// </summary>
		public const string RESOURCE_NAME = "d426c09f-85cf-444b-87ed-177270474ef9";
		/// <summary>
		/// Four slots per page, so '#' field names receive suffixes 1 to 4.
		/// </summary>
		public const int FORMS_PER_PAGE = 4;

		/// <summary>
		/// Keeps, in order, objects whose runtime type implements IW_2; other objects are discarded
		/// without error.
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

            // Fails early when there is nothing to print, before the template is opened.
            if (items.Count == 0) { throw new System.Exception("No printable forms found"); }


            List<List<FieldData>> data = new List<List<FieldData>>();

            foreach (var item in items)
            {
                // ToFieldData sits on W_2, so each interface item is cast to it.
                W_2 inner = item as W_2;
                data.Add(inner.ToFieldData());
            };

            // Same-recipient mode repeats one form in all four slots; otherwise different forms
            // share a page.
            List<List<FieldData>> multiple_data = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.SameRecipientPerPage);

            var assembly = System.Reflection.Assembly.GetExecutingAssembly();
   			var stream = assembly.GetManifestResourceStream(RESOURCE_NAME);

            Generate gen = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.FillBackground);
            
            foreach (List<FieldData> new_data in multiple_data)
            {
                gen.ApplyDataToPage(new_data);
            }
           
			// Generate saves to a file path, so a temporary file holds the PDF until its bytes are
			// read into memory; the file is then deleted.
			string fileName = Path.GetTempFileName();
			
			// Save to temp file
			gen.Save(fileName);
			
			// Create memory stream from file
			var ms = new MemoryStream(File.ReadAllBytes(fileName));
			// Rewinds so the PDF is read from the start.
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
            
            // The printing path keeps the output files on disk and gives their paths to Render.
            List<string> outputFiles = gen.SaveToFiles();

            Render rend = new Render(outputFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            rend.PrintPdf();

        }

        /// <summary>
        /// Converts per-form field lists into per-page lists, cloning every field and appending the
        /// slot number to names containing '#' so the four copies on a page fill separate fields;
        /// the input lists stay untouched.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> allThePages = new List<List<FieldData>>();

            // Same-recipient mode: one form becomes one page holding four clones of its fields,
            // with '#' names suffixed 1, 2, 3 and 4.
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
                // Packed mode places forms one after another; the counter is the slot of the
                // current form.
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


                    // With 6 forms, forms 1 to 4 take slots 1 to 4 and this stores page one;
                    // resetting to 0 lets the increment restart at 1, so forms 5 and 6 take slots
                    // 1 and 2.
                    if (numberOfFillInnedForms >= numberOfFormsPerPage)
                    {
                        allThePages.Add(newPage);
                        numberOfFillInnedForms = 0;

                        newPage = new List<FieldData>();
                    }
                    numberOfFillInnedForms++;
                }

                // Stores a last page holding fewer than four forms, such as forms 5 and 6 above.
                if (newPage.Count > 0)
                {
                    allThePages.Add(newPage);
                }
            }

            return allThePages;
        }
    }
}
