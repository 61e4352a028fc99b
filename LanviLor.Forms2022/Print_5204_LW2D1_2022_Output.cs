/*
 * Fills a two-per-page W-2 layout from a mixed list of objects. W_2 items are picked out, each is
 * turned into a field list, and FillFormsData arranges those lists into pages of two slots before
 * a Generate applies them to an embedded layout. PrintToPDF returns the result as an in-memory
 * stream, and Print renders page files to a printer. Both methods repeat the same extraction and
 * paging steps before their output stage.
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
		/// The layout actually loaded is the one named by RESOURCE_NAME, not the PDF named in the
		/// Print attribute.
		/// </summary>
		[FormType("W-2")]
		[FormYear(2022)]
		[Print("5204_LW2D1-2022_Output.pdf")]
		public class Print_5204_LW2D1_2022_Output : IPrint
		{
				// *** IPrint Derivative *** //
				public const string RESOURCE_NAME = "7c164544-5d0b-4541-8406-18cd0fed1946";
				/// <summary>
				/// This is the number of slots on one page: for Originals, the two copies of a
				/// single form; otherwise, two different forms side by side.
				/// </summary>
				public const int FORMS_PER_PAGE = 2;

				public List<IW_2> ExtractOperableItems(List<object> objects)
				{
						Type interface_type = typeof(IW_2);

						// Keeps input order and keeps only objects whose runtime type implements
						// IW_2; a null entry throws on GetType.
						List<IW_2> rets = objects.Where(q => interface_type.IsAssignableFrom(q.GetType())).Select(q => (IW_2) q).ToList();
						return rets;
				}
				// *** IPrint Derivative *** //

				public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
				{
						// BOILERPLATE
						List<IW_2> sources = ExtractOperableItems(forms);

						// A list with no W-2 objects stops here, before any layout is loaded.
						if(sources.Count == 0)
						{
								throw new Exception("No printable forms found");
						}

						List<List<FieldData>> fields = new List<List<FieldData>>();				// Set of Pages
						foreach(IW_2 _sf1 in sources)
						{
								// An IW_2 that is not a W_2 becomes null through the as cast and
								// makes ToFieldData throw.
								W_2 sf = _sf1 as W_2;										// Source Form

								fields.Add(sf.ToFieldData());
						}

						// The Original kind puts both slots of a page to the same form; every
						// other kind fills the slots with consecutive forms.
						List<List<FieldData>> pages = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);

						// ~*~ THIS CHANGES PER FORM ~*~ //
						
						// LAYOUT FILE //
						Assembly assembly = Assembly.GetExecutingAssembly();
						// Must name a resource embedded in this assembly.
						Stream layout_file = assembly.GetManifestResourceStream(RESOURCE_NAME);

						// The last argument is true only when PrintType is Print.
						Generate gen = new Generate(layout_file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
						
						// PAGE FILLING //
						foreach(List<FieldData> page in pages)
						{
								gen.ApplyDataToPage(page);
						}

						// OUTPUT //
						string filename = Path.GetTempFileName();						// Random Filename
						gen.Save(filename);												// Save to Temp File

						// The temp file is fully read and then deleted, so the caller gets a
						// stream that no longer depends on the file.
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

						// The pre-printed position and size offsets are used only on this path.
						Render render = new Render(pages_files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
						render.PrintPdf();												// Print
				}

				/// <summary>
				/// Builds pages from clones, so the input is never changed. A field whose name
				/// contains '#' gets its slot number appended, which keeps two copies on one page
				/// apart; other names are copied as they are.
				/// </summary>
				private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> pages = new List<List<FieldData>>();
			if (sameRecipientPerPage)
			{
				// With N = 2, each form yields one page holding its fields twice, so 'Box#'
				// appears as 'Box#1' and 'Box#2'.
				foreach (var forms in data)
				{
					List<FieldData> newForms = new List<FieldData>();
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
				// This is the slot of the next form on the current page, starting at 1.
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

				// In the three-form example, C is still waiting here and is added as a half-filled
				// last page; with an even number of forms the list is empty.
				if (newForms.Count > 0)
					pages.Add(newForms);
			}

			return pages;
		}
	}
}
