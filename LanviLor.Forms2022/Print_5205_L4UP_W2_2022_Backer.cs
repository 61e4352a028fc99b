/*
 * Fills a W-2 backer layout of the four-up series from a mixed list of objects. W_2 objects are
 * extracted, turned into field lists, paged by FillFormsData, and applied page by page to an
 * embedded layout. PrintToPDF hands back an in-memory stream built from a temp file, while Print
 * renders the page files to a printer with offsets. Because FORMS_PER_PAGE is 0, the paging result
 * depends heavily on the form kind.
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
		/// The Print attribute names a PDF, but the layout is loaded from the resource named by
		/// RESOURCE_NAME.
		/// </summary>
		[FormType("W-2")]
		[FormYear(2022)]
		[Print("5205_L4UP-W2-2022_Backer.pdf")]
		public class Print_5205_L4UP_W2_2022_Backer : IPrint
		{
				// *** IPrint Derivative *** //
				public const string RESOURCE_NAME = "c11db03c-2e32-48f8-b274-3cd5a2e02010";
				/// <summary>
				/// As the copy count for Originals, 0 yields empty pages; as the group size, it
				/// yields one form per page.
				/// </summary>
				public const int FORMS_PER_PAGE = 0;

				public List<IW_2> ExtractOperableItems(List<object> objects)
				{
						Type interface_type = typeof(IW_2);

						// Keeps IW_2 objects in input order and skips all other objects; a null
						// element throws on GetType.
						List<IW_2> rets = objects.Where(q => interface_type.IsAssignableFrom(q.GetType())).Select(q => (IW_2) q).ToList();
						return rets;
				}
				// *** IPrint Derivative *** //

				public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
				{
						// BOILERPLATE
						List<IW_2> sources = ExtractOperableItems(forms);

						// Throws when no W-2 is found, including for an empty list.
						if(sources.Count == 0)
						{
								throw new Exception("No printable forms found");
						}

						List<List<FieldData>> fields = new List<List<FieldData>>();				// Set of Pages
						foreach(IW_2 _sf1 in sources)
						{
								// An IW_2 implementation other than W_2 becomes null through the
								// as cast and causes a throw on the next line.
								W_2 sf = _sf1 as W_2;										// Source Form

								fields.Add(sf.ToFieldData());
						}

						// Passes true only for the Original kind, which selects the copy branch.
						List<List<FieldData>> pages = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);

						// ~*~ THIS CHANGES PER FORM ~*~ //
						
						// LAYOUT FILE //
						Assembly assembly = Assembly.GetExecutingAssembly();
						// This must match a resource embedded in this assembly.
						Stream layout_file = assembly.GetManifestResourceStream(RESOURCE_NAME);

						// The last argument is true only when PrintType is Print; IsDraft is
						// passed as is.
						Generate gen = new Generate(layout_file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
						
						// PAGE FILLING //
						foreach(List<FieldData> page in pages)
						{
								gen.ApplyDataToPage(page);
						}

						// OUTPUT //
						string filename = Path.GetTempFileName();						// Random Filename
						gen.Save(filename);												// Save to Temp File

						// The whole file is read before deletion, so the caller's stream does not
						// need the file.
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

						// The pre-printed offsets apply only to this printing path.
						Render render = new Render(pages_files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
						render.PrintPdf();												// Print
				}

				/// <summary>
				/// Works on clones, never on the input fields. A name containing '#' is suffixed
				/// with its slot number so that repeated fields stay distinct; other names are
				/// copied unchanged.
				/// </summary>
				private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> pages = new List<List<FieldData>>();
			if (sameRecipientPerPage)
			{
				foreach (var forms in data)
				{
					List<FieldData> newForms = new List<FieldData>();
					// With N = 0, no copies are made, and each form contributes one empty page.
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
				// This is the slot number of the next form on the page, starting at 1.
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

				// With N = 0, the pending list is always empty here, so no extra page is added.
				if (newForms.Count > 0)
					pages.Add(newForms);
			}

			return pages;
		}
	}
}
