/*
 * Produces a filled W-2 layout from a mixed list of objects. W_2 items are filtered out, converted
 * to per-form field lists, paged by FillFormsData, and written onto an embedded layout by a
 * Generate. PrintToPDF returns the finished document as an in-memory stream via a deleted temp
 * file. Print saves page files and prints them through Render. Because FORMS_PER_PAGE is 1, every
 * form gets a page of its own under either form kind.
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
		/// The PDF file name in the Print attribute is not used to load the layout; RESOURCE_NAME
		/// is.
		/// </summary>
		[FormType("W-2")]
		[FormYear(2022)]
		[Print("5202_LW2B_W2_2022_FrVwng.pdf")]
		public class Print_5202_LW2B_W2_2022_FrVwng : IPrint
		{
				// *** IPrint Derivative *** //
				public const string RESOURCE_NAME = "7806c3f7-182f-4c43-814c-ada3e0025e73";
				/// <summary>
				/// This is the number of slots per page, used as the copy count for Originals and
				/// as the group size for other kinds.
				/// </summary>
				public const int FORMS_PER_PAGE = 1;

				public List<IW_2> ExtractOperableItems(List<object> objects)
				{
						Type interface_type = typeof(IW_2);

						// Filters by runtime type and keeps the input order; objects that do not
						// implement IW_2 are silently ignored, and a null entry throws on GetType.
						List<IW_2> rets = objects.Where(q => interface_type.IsAssignableFrom(q.GetType())).Select(q => (IW_2) q).ToList();
						return rets;
				}
				// *** IPrint Derivative *** //

				public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
				{
						// BOILERPLATE
						List<IW_2> sources = ExtractOperableItems(forms);

						// An input with no W-2 objects, including an empty list, ends here with an
						// exception.
						if(sources.Count == 0)
						{
								throw new Exception("No printable forms found");
						}

						List<List<FieldData>> fields = new List<List<FieldData>>();				// Set of Pages
						foreach(IW_2 _sf1 in sources)
						{
								// An as cast: any IW_2 that is not a W_2 yields null, and
								// ToFieldData then throws.
								W_2 sf = _sf1 as W_2;										// Source Form

								fields.Add(sf.ToFieldData());
						}

						// Passes true only for the Original form kind, which selects one page per
						// recipient.
						List<List<FieldData>> pages = FillFormsData(fields, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Original);

						// ~*~ THIS CHANGES PER FORM ~*~ //
						
						// LAYOUT FILE //
						Assembly assembly = Assembly.GetExecutingAssembly();
						// The name must match a resource embedded in this assembly.
						Stream layout_file = assembly.GetManifestResourceStream(RESOURCE_NAME);

						// The third argument is true only when PrintType is Print; IsDraft is
						// passed through.
						Generate gen = new Generate(layout_file, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Print);
						
						// PAGE FILLING //
						foreach(List<FieldData> page in pages)
						{
								// One call per page, in input order.
								gen.ApplyDataToPage(page);
						}

						// OUTPUT //
						string filename = Path.GetTempFileName();						// Random Filename
						gen.Save(filename);												// Save to Temp File

						// Reading the whole file before deleting it leaves the caller a stream
						// that is independent of the file system.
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

						// The pre-printed offsets matter only on this printing path.
						Render render = new Render(pages_files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
						render.PrintPdf();												// Print
				}

				/// <summary>
				/// Turns per-form field lists into pages of cloned fields, leaving the inputs
				/// untouched. A name containing '#' is suffixed with its slot number, so a repeated
				/// field stays distinct on the page; names without '#' are copied unchanged.
				/// </summary>
				private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> pages = new List<List<FieldData>>();
			// In this branch each form gets exactly one page, holding numberOfFormsPerPage copies
			// numbered from 1; with N = 1, 'Box#' becomes 'Box#1'.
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
				// This is the slot number of the next form on the page being built, starting at 1.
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

				// Flushes a trailing partial page; with N = 1 the list is always empty by this
				// point.
				if (newForms.Count > 0)
					pages.Add(newForms);
			}

			return pages;
		}
	}
}
