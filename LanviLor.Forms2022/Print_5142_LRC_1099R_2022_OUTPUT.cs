/*
 * Fills the embedded 1099-R 2022 template with two forms' worth of fields per page. The filled PDF
 * is either returned in memory by PrintToPDF or saved to files and handed to Render by Print. The
 * inputs are filtered to I_1099_R, and each form is cast and converted to a field list.
 * FillFormsData then lays the lists into two numbered slots per page, and each page is applied to
 * one Generate instance in order. Whether a page holds two copies of one form or two different
 * forms depends on the FormKind in the print parameters.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Diagnostics.CodeAnalysis;
using LanviLor;
using System.IO;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
	[FormType("1099-R")]
	[FormYear(2022)]
	[Print("5142_LRC-1099R-2022-OUTPUT.pdf")]
	public class Print_5142_LRC_1099R_2022_OUTPUT : IPrint
	{
		/// <summary>
		/// Manifest resource name of the template that PrintToPDF and Print load.
		/// </summary>
		public const string RESOURCE_NAME = "98b04596-b95c-4a47-8bbb-31af138b37d4";

		/// <summary>
		/// Two slots per page. Field names containing "#" become "...#1" or "...#2" according to
		/// the slot a form lands in.
		/// </summary>
		public const int FORMS_PER_PAGE = 2;

		/// <summary>
		/// Keeps, in order, only the objects whose runtime type implements I_1099_R, and drops the
		/// rest.
		/// </summary>
		public List<I_1099_R> ExtractOperableItems(List<object> objects)
		{
			var allowedType = typeof(I_1099_R);
			var validObjects = objects
				.Where(q => allowedType.IsAssignableFrom(q.GetType()))
				.Select(q => (I_1099_R)q)
				.ToList();

			return validObjects;
		}

		public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
		{
			List<I_1099_R> operableForms = ExtractOperableItems(forms);
			// An input with no matching forms throws before the template is opened.
			if (operableForms.Count == 0)
			{
				throw new Exception("No printable forms found");
			}

			List<List<FieldData>> data = new List<List<FieldData>>();

			foreach (I_1099_R form in operableForms)
			{
				FireFormData.Forms2022._1099_R castedForm = form as FireFormData.Forms2022._1099_R;

				data.Add(castedForm.ToFieldData());
			}

			// CopiesByForms gives each form its own page filled twice; any other FormKind packs
			// two different forms onto each page.
			List<List<FieldData>> groupedData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == (PrintParameters.FormKindEnum.CopiesByForms));
			var assembly = Assembly.GetExecutingAssembly();

			Stream outputStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			Generate pdfGenerator = new Generate(outputStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Client);

			foreach (List<FieldData> fieldValues in groupedData)
			{
				pdfGenerator.ApplyDataToPage(fieldValues);
			}

			String fileName = Path.GetTempFileName();
			pdfGenerator.Save(fileName);

			// The temp file's bytes are copied into memory before deletion, so the returned stream
			// outlives the file and starts at position 0.
			var data2 = new MemoryStream(File.ReadAllBytes(fileName));
			data2.Position = 0;

			// delete the file
			File.Delete(fileName);

			return data2;
		}

		public void Print(List<object> forms, PrintParameters parameters)
		{
			List<I_1099_R> operableForms = ExtractOperableItems(forms);
			if (operableForms.Count == 0)
			{
				throw new Exception("No printable forms found");
			}

			List<List<FieldData>> data = new List<List<FieldData>>();

			foreach (I_1099_R form in operableForms)
			{
				FireFormData.Forms2022._1099_R castedForm = form as FireFormData.Forms2022._1099_R;

				data.Add(castedForm.ToFieldData());
			}

			List<List<FieldData>> groupedData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.CopiesByForms);
			var assembly = Assembly.GetExecutingAssembly();

			Stream outputStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			Generate pdfGenerator = new Generate(outputStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Client);

			foreach (List<FieldData> fieldValues in groupedData)
			{
				pdfGenerator.ApplyDataToPage(fieldValues);
			}

			// The filled pages are saved to files, and their paths go to Render with the
			// pre-printed position and size offsets.
			List<String> files = pdfGenerator.SaveToFiles();

			Render renderer = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
			renderer.PrintPdf();
		}

		/// <summary>
		/// Turns per-form field lists into per-page lists. Every field is cloned, and any name
		/// containing "#" gets the slot number appended, so the input lists are never renamed.
		/// </summary>
		private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> groupedData = new List<List<FieldData>>();

			if (sameRecipientPerPage)
			{
				foreach (List<FieldData> formData in data)
				{
					List<FieldData> pageData = new List<FieldData>();

					// Copies mode writes one form into both slots. A field "A#" appears as "A#1"
					// and "A#2" with the same value on one page.
					for (int i = 1; i <= numberOfFormsPerPage; i++)
					{
						foreach (FieldData fieldData in formData)
						{
							FieldData newData = fieldData.Clone();
							if (newData.Name.Contains("#"))
							{
								newData.Name = newData.Name + i.ToString();
							}

							pageData.Add(newData);
						}
					}

					groupedData.Add(pageData);
				}
			}
			else
			{
				int internalCounter = 1;
				List<FieldData> pageData = new List<FieldData>();

				foreach(List<FieldData> formData in data)
				{
					foreach (FieldData fieldData in formData)
					{
						FieldData newData = fieldData.Clone();
						if (newData.Name.Contains("#"))
						{
							newData.Name = newData.Name + internalCounter.ToString();
						}

						pageData.Add(newData);
					}

					// Packing mode: the page is flushed after its second form. The counter goes to
					// 0 and then to 1, so the next form takes slot 1.
					if (internalCounter >= numberOfFormsPerPage)
					{
						groupedData.Add(pageData);
						internalCounter = 0;
						pageData = new List<FieldData>();
					}

					internalCounter++;
				}

				// Emits a trailing half-filled page. For example, 3 forms give one page with forms
				// 1 and 2 in slots 1 and 2, and a second page with form 3 in slot 1.
				if (pageData.Count > 0)
				{
					groupedData.Add(pageData);
				}
			}

			return groupedData;
		}
	}
}
