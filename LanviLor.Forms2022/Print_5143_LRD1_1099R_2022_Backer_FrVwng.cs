/*
 * Fills the embedded 1099-R 2022 template with one form per page and either returns the PDF in
 * memory or passes saved files to Render. PrintToPDF and Print both filter the input to I_1099_R
 * objects, turn each into field data and page the data through FillFormsData. They then feed every
 * page, in order, to one Generate instance opened on the embedded template. PrintToPDF ends with a
 * temp-file round trip into a MemoryStream, and Print ends with SaveToFiles and a Render call.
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
	[Print("5143_LRD1-1099R-2022-Backer-FrVwng.pdf")]
	public class Print_5143_LRD1_1099R_2022_Backer_FrVwng : IPrint
	{
		/// <summary>
		/// Embedded template resource read by both PrintToPDF and Print.
		/// </summary>
		public const string RESOURCE_NAME = "3079e0c6-a193-418e-bf93-6a8a4e6627f1";

		/// <summary>
		/// One slot per page. Copies mode and packing mode both give one page per form with "#"
		/// fields suffixed "1".
		/// </summary>
		public const int FORMS_PER_PAGE = 1;

		/// <summary>
		/// Runtime-type filter: objects implementing I_1099_R pass through in order, and the others
		/// are discarded quietly.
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
			// No I_1099_R objects in the input means an exception, and no output is generated.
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

			List<List<FieldData>> groupedData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == (PrintParameters.FormKindEnum.CopiesByForms));
			var assembly = Assembly.GetExecutingAssembly();

			Stream outputStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			// Generate receives the template stream, the draft flag, and a flag that is true only
			// when the print type is Client.
			Generate pdfGenerator = new Generate(outputStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Client);

			foreach (List<FieldData> fieldValues in groupedData)
			{
				pdfGenerator.ApplyDataToPage(fieldValues);
			}

			String fileName = Path.GetTempFileName();
			pdfGenerator.Save(fileName);

			// The PDF is read into memory before the temp file is deleted, so the returned stream
			// can still be read, starting at position 0.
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

			// Saved page files are passed to Render along with the pre-printed offsets from the
			// parameters.
			List<String> files = pdfGenerator.SaveToFiles();

			Render renderer = new Render(files, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
			renderer.PrintPdf();
		}

		/// <summary>
		/// Produces one field list per page from cloned fields. Names containing "#" get the slot
		/// number appended, so slot-specific template fields can be targeted without changing the
		/// input.
		/// </summary>
		private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
		{
			List<List<FieldData>> groupedData = new List<List<FieldData>>();

			if (sameRecipientPerPage)
			{
				foreach (List<FieldData> formData in data)
				{
					List<FieldData> pageData = new List<FieldData>();

					// Copies mode repeats the same form for each slot of its page; with one slot
					// it is written once, as slot 1.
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

					// The page closes once its slot limit is reached. The counter drops to 0 and
					// the next increment makes it 1 for the next form.
					if (internalCounter >= numberOfFormsPerPage)
					{
						groupedData.Add(pageData);
						internalCounter = 0;
						pageData = new List<FieldData>();
					}

					internalCounter++;
				}

				// Adds whatever remains as a final page. With one slot per page every form is
				// already flushed, so this never adds a page here.
				if (pageData.Count > 0)
				{
					groupedData.Add(pageData);
				}
			}

			return groupedData;
		}
	}
}
