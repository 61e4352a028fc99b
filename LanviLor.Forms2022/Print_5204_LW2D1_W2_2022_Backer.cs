/*
 * Fills a W-2 backer layout from a mixed list of objects. The W_2 items are picked out, converted
 * to field lists, paged by FillFormsData, and applied to an embedded layout through a Generate.
 * PrintToPDF returns the document as an in-memory stream via a temp file, and Print hands saved
 * page files to a Render. FORMS_PER_PAGE is 0, which makes the two paging branches behave very
 * differently.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.IO;

using DorbeVo;
using DorbeVo.Forms2022;

using FireFormData.Forms2022;

namespace LanviLor.Forms2022{
		/// <summary>
		/// The layout is loaded through RESOURCE_NAME, not through the PDF name in the Print
		/// attribute.
		/// </summary>
		[FormType("W-2")]
		[FormYear(2022)]
		[Print("5204_LW2D1-W2-2022-Backer.pdf")]
		public class Print_5204_LW2D1_W2_2022_Backer : IPrint
		{
				// *** IPrint Derivative *** //
				public const string RESOURCE_NAME = "26557c47-0dad-453d-8cb5-96b1d99d5b20";
				/// <summary>
				/// At 0, an Original gets no copies of the fields at all, while other kinds still
				/// place one form per page.
				/// </summary>
				public const int FORMS_PER_PAGE = 0;

				public List<IW_2> ExtractOperableItems(List<object> objects)
				{
						Type interface_type = typeof(IW_2);

						// Filters by runtime type in input order; objects that are not IW_2 are
						// dropped, and a null entry throws on GetType.
						List<IW_2> rets = objects.Where(q => interface_type.IsAssignableFrom(q.GetType())).Select(q => (IW_2) q).ToList();
						return rets;
				}
				// *** IPrint Derivative *** //

				public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
				{
						// BOILERPLATE
						List<IW_2> sources = ExtractOperableItems(forms);

						// No W-2 objects in the input means an exception here, before any layout
						// work starts.
						if(sources.Count == 0)
						{
								throw new Exception("No printable forms found");
						}

						List<List<FieldData>> fields = new List<List<FieldData>>();				// Set of Pages
						foreach(IW_2 _sf1 in sources)
						{
								// An IW_2 that is not a W_2 turns into null and makes ToFieldData
								// throw.
								W_2 sf = _sf1 as W_2;										// Source Form

								fields.Add(sf.ToFieldData());
						}

						// Only the Original form kind takes the copy branch.
						List<List<FieldData>> pages = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);

						// ~*~ THIS CHANGES PER FORM ~*~ //
						
						// LAYOUT FILE //
						Assembly assembly = Assembly.GetExecutingAssembly();
						// The name must match a resource embedded in this assembly.
						Stream layout_file = assembly.GetManifestResourceStream(RESOURCE_NAME);

						// The third argument is true only when PrintType is Print.
						Generate gen = new Generate(layout_file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
						
						// PAGE FILLING //
						foreach(List<FieldData> page in pages)
						{
								gen.ApplyDataToPage(page);
						}

						// OUTPUT //
						string filename = Path.GetTempFileName();						// Random Filename
						gen.Save(filename);												// Save to Temp File

						// The file is read into memory before it is deleted, so the stream
						// outlives the file.
						MemoryStream ms = new MemoryStream(File.ReadAllBytes(filename)); // Read Temp File to Memory
						ms.Position = 0;												// Ensure Position set to start
						File.Delete(filename);											// Cleanup Temp File

						return ms;
				}

				public void Print(List<object> forms, PrintParameters parameters)
				{
						// BOILERPLATE //
						List<IW_2> sources = ExtractOperableItems(forms);

						if(sources.Count == 0)
						{
								throw new Exception("No printable forms found");
						}

						List<List<FieldData>> fields = new List<List<FieldData>>();
						foreach(IW_2 _sf2 in sources)
						{
								W_2 sf = _sf2 as W_2;										// Source Form

								fields.Add(sf.ToFieldData());
						}

						List<List<FieldData>> pages = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);

						// ~*~ THIS CHANGES PER FORM ~*~ //
						
						// LAYOUT FILE //
						Assembly assembly = Assembly.GetExecutingAssembly();
						Stream layout_file = assembly.GetManifestResourceStream(RESOURCE_NAME);

						Generate gen = new Generate(layout_file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
						
						// PAGE FILLING //
						foreach(List<FieldData> page in pages)
						{
								gen.ApplyDataToPage(page);
						}

						// OUTPUT //
						List<string> pages_files = gen.SaveToFiles();					// Save to temp files and get a list of pages

						// The offsets from the parameters are applied only when printing.
						Render render = new Render(pages_files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
						render.PrintPdf();												// Print
				}

				/// <summary>
				/// Builds pages from cloned fields and leaves the inputs unchanged. A name
				/// containing '#' gets a slot number appended; other names are kept as they are.
				/// </summary>
				private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> pages = new List<List<FieldData>>();
			if (sameRecipientPerPage)
			{
				foreach (var forms in data)
				{
					List<FieldData> newForms = new List<FieldData>();
					// Since N is 0 here, the loop runs zero times, and each form still adds one
					// page, but that page is an empty list.
					for (int i = 1; i <= numberOfFormsPerPage; i++)
					{
						foreach (var field in forms)
						{
							FieldData clonedField = field.Clone();
							if (clonedField.Name.Contains("#"))
								clonedField.Name += i;
							newForms.Add(clonedField);
						}
					}

					pages.Add(newForms);
				}
			}
			else
			{
				// This is the slot of the next form, starting at 1.
				int count = 1;
				List<FieldData> newForms = new List<FieldData>();
				foreach (var forms in data)
				{
					foreach (var field in forms)
					{
						FieldData clonedField = field.Clone();
						if (clonedField.Name.Contains("#"))
							clonedField.Name += count;
						newForms.Add(clonedField);
					}

					// if the count equals or exceeds the requested number of forms, we store it and move to the next page
					if (count >= numberOfFormsPerPage)
					{
						pages.Add(newForms);
						count = 0;
						newForms = new List<FieldData>();
					}

					count++;
				}

				// With N = 0, every form has already been flushed, so this never adds a page.
				if (newForms.Count > 0)
					pages.Add(newForms);
			}

			return pages;
		}
	}
}
