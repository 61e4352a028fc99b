/*
 * Fills a W-2 layout from a mixed list of objects. The W_2 items are picked out, each is turned
 * into field data, and the field sets are grouped into pages and applied to an embedded layout.
 * PrintToPDF saves the result through a temporary file and returns it as an in-memory stream,
 * while Print saves page files and hands them to a Render. Both paths run the same steps in the
 * same order and share ExtractOperableItems and FillFormsData; only the output stage differs. With
 * FORMS_PER_PAGE at 1, each source form ends up on its own page.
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
		/// The layout is loaded through RESOURCE_NAME below, not through the PDF name in the Print
		/// attribute.
		/// </summary>
		[FormType("W-2")]
		[FormYear(2022)]
		[Print("5202_LW2B_W2-2022-Backer_FrVwing.pdf")]
		public class Print_5202_LW2B_W2_2022_Backer_FrVwing : IPrint
		{
				// *** IPrint Derivative *** //
				public const string RESOURCE_NAME = "803680fe-57dc-4c1c-a6c7-646fb7a150fb";
				/// <summary>
				/// FillFormsData uses this count two ways: as the number of copies for an Original,
				/// and as the group size otherwise.
				/// </summary>
				public const int FORMS_PER_PAGE = 1;

				public List<IW_2> ExtractOperableItems(List<object> objects)
				{
						Type interface_type = typeof(IW_2);

						// Keeps only objects whose runtime type implements IW_2, in their input
						// order, and drops the rest without notice; a null element throws when
						// GetType is called on it.
						List<IW_2> rets = objects.Where(q => interface_type.IsAssignableFrom(q.GetType())).Select(q => (IW_2) q).ToList();
						return rets;
				}
				// *** IPrint Derivative *** //

				public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
				{
						// BOILERPLATE
						List<IW_2> sources = ExtractOperableItems(forms);

						// Also reached when the input holds objects but none of them is a W-2, so
						// no layout is ever opened for an empty job.
						if(sources.Count == 0)
						{
								throw new Exception("No printable forms found");
						}

						List<List<FieldData>> fields = new List<List<FieldData>>();				// Set of Pages
						foreach(IW_2 _sf1 in sources)
						{
								// Because of the as cast, an IW_2 that is not a W_2 becomes null
								// and the next line throws, so every item must be a W_2.
								W_2 sf = _sf1 as W_2;										// Source Form

								fields.Add(sf.ToFieldData());
						}

						// The Original form kind selects the branch that gives each recipient a
						// page of its own; any other kind packs forms in groups.
						List<List<FieldData>> pages = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);

						// ~*~ THIS CHANGES PER FORM ~*~ //
						
						// LAYOUT FILE //
						Assembly assembly = Assembly.GetExecutingAssembly();
						// The resource is looked up in this same assembly, so the layout must be
						// embedded here under exactly this name.
						Stream layout_file = assembly.GetManifestResourceStream(RESOURCE_NAME);

						// The last argument is true only when PrintType is Print.
						Generate gen = new Generate(layout_file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
						
						// PAGE FILLING //
						foreach(List<FieldData> page in pages)
						{
								// Pages are applied in the order FillFormsData built them, which
								// follows the input order of the forms.
								gen.ApplyDataToPage(page);
						}

						// OUTPUT //
						string filename = Path.GetTempFileName();						// Random Filename
						gen.Save(filename);												// Save to Temp File

						// The file is read fully into memory before it is deleted, so the returned
						// stream does not depend on the file.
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

						// Only this path uses the pre-printed offsets; PrintToPDF ignores them.
						Render render = new Render(pages_files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
						render.PrintPdf();												// Print
				}

				/// <summary>
				/// Builds pages out of cloned fields, so the input lists are never changed. A name
				/// containing '#' gets a slot number appended so that one field can appear several
				/// times on a page; other names are copied as they are.
				/// </summary>
				private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> pages = new List<List<FieldData>>();
			// With N = 1, each form becomes one page holding a single copy, and a field named
			// 'Box#' comes out as 'Box#1'.
			if (sameRecipientPerPage)
			{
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
				// count is the slot number the next form takes on the current page.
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

				// Adds the last page if it is only partly filled; with N = 1 nothing is ever left
				// here.
				if (newForms.Count > 0)
					pages.Add(newForms);
			}

			return pages;
		}
	}
}
