/*
 * Lays 1099-INT records onto the embedded template for this layout, which holds two forms per
 * page. PrintToPDF and Print share one pipeline. Both filter the input to I_1099_INT, turn each
 * record into FieldData, and group records into pages with FillFormsData. They then apply each
 * page to a Generate loaded from the embedded resource. PrintToPDF returns the PDF as a memory
 * stream, and Print saves files and prints them through Render.
 */
using System;
using System.IO;
using System.Collections.Generic;
using System.Reflection;
using System.Linq;
using LanviLor;
using DorbeVo.Forms2022;
using DorbeVo;
using FireFormData.Forms2022;

namespace LanviLor.Forms2022
{
	[FormType("1099-INT")]
	[FormYear(2022)]
	[Print("5121_LIB-1099INT-2022_OUTPUT.pdf")]
	public class Print_5121_LIB_1099INT_2022_OUTPUT : LanviLor.IPrint
	{
		/// <summary>
		/// Embedded template resource for this layout. The executing assembly must contain it under
		/// exactly this name.
		/// </summary>
		public const string RESOURCE_NAME = "4358aa42-a05e-4493-9484-eeb5d300be4d";

		/// <summary>
		/// Two slots per page. This sets how many forms FillFormsData groups onto a page and the
		/// suffixes 1 and 2 that it adds to '#' field names.
		/// </summary>
		public const int FORMS_PER_PAGE = 2;

		/// <summary>
		/// Returns, in input order, the objects whose runtime type is assignable to I_1099_INT. All
		/// other objects are skipped.
		/// </summary>
		public List<I_1099_INT> ExtractOperableItems(List<object> objects)
		{
			Type targetType = typeof(I_1099_INT);
			var selectedForms = objects.Where(q => targetType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_INT)q).ToList();
			return selectedForms;
		}
		
		public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
		{
			var selectedForms = ExtractOperableItems(forms);
			// Stops before the template is opened when no 1099-INT item was found.
			if (selectedForms.Count== 0) throw new System.Exception("No printable forms found");
			// Cast from dom object to print object
			// action
			var printableItems = new List<List<FieldData>>();
			foreach(var form in selectedForms)
			{
				var formData = form as FireFormData.Forms2022._1099_INT;
				printableItems.Add(formData.ToFieldData());
			}
			// Handle forms per page configuration
			var formsToPrint = FillFormsData(printableItems, Print_5121_LIB_1099INT_2022_OUTPUT.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			// The last flag is true only when PrintType is Test, and IsDraft is passed through as
			// given.
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				// Each inner list fills one page, and pages are applied in the order they were
				// grouped.
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// The generator saves to a file path, so the PDF is written to a temp file, copied
			// into memory, and the file is deleted. The stream is rewound so callers read from the
			// start.
			string tempFileName = Path.GetTempFileName();
			pdfGenerator.Save(tempFileName);
			var stream = new MemoryStream(File.ReadAllBytes(tempFileName));
			stream.Position = 0;
			File.Delete(tempFileName);
			return stream;
		}
		public void Print(List<object> forms, PrintParameters parameters)
		{
			var selectedForms = ExtractOperableItems(forms);
			if (selectedForms.Count== 0) throw new System.Exception("No printable forms found");
			// Cast from dom object to print object
			// action
			var printableItems = new List<List<FieldData>>();
			foreach(var form in selectedForms)
			{
				var formData = form as FireFormData.Forms2022._1099_INT;
				printableItems.Add(formData.ToFieldData());
			}
			// Handle forms per page configuration
			var formsToPrint = FillFormsData(printableItems, Print_5121_LIB_1099INT_2022_OUTPUT.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// The printing path saves the generated pages as files and passes them to Render with
			// the pre-printed position and size offsets.
			var resulfFiles = pdfGenerator.SaveToFiles();
			var pdfRenderer = new LanviLor.Render(resulfFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
			pdfRenderer.PrintPdf();
		}

		/// <summary>
		/// Packs per-form field lists into pages and adds the slot number to every field name that
		/// contains '#', so two forms on one page do not share field names. Items are cloned, so
		/// the source lists keep their names.
		/// </summary>
		private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage){
			var formsData = new List<List<FieldData>>();

			// Combined mode copies one form into both slots of its own page. Form A gives a single
			// page holding A's fields once suffixed 1 and once suffixed 2.
			if (sameRecipientPerPage)
			{
				foreach (var copyFromData in data)
				{
					var newData = new List<FieldData>();
					for (int count = 1; count <= numberOfFormsPerPage; count++)
					{
						foreach (var item in copyFromData)
						{
							var newItem = item.Clone();
							if (newItem.Name.Contains("#"))
							{
								newItem.Name = newItem.Name + count;
							}
							newData.Add(newItem);
						}
					}
					formsData.Add(newData);
				}
			}
			else 
			{
				// Fill page with different recipients
				int localCount = 1;
				var localData = new List<FieldData>();
				foreach (var d in data)
				{
					foreach (var item in d)
					{
						var newItem = item.Clone();
						if (newItem.Name.Contains("#")){
							newItem.Name = newItem.Name + localCount;
						}
						localData.Add(newItem);
					}
					// Different recipients share a page. Forms A, B and C give pages [A1, B2] and
					// [C1]: after B the counter reaches 2, so the page is flushed and the counter
					// reset to 0, and the increment below makes it 1 for C.
					if (localCount >= numberOfFormsPerPage)
					{
						formsData.Add(localData);
						//Clean data
						localCount = 0;
						localData = new List<FieldData>();
					}
					localCount++;
				}
				// This adds the half-filled last page, such as [C1] in the example above. Empty
				// data produces no pages.
				if (localData.Count > 0)
					formsData.Add(localData);
			}
			return formsData;
		}
	}
}
