/*
 * Fills 1099-INT records into the PDF template embedded for this layout, with one form per page.
 * PrintToPDF and Print run the same steps. They keep the I_1099_INT objects from the input, turn
 * each into a FieldData list, group those lists into pages with FillFormsData, and apply each page
 * to a Generate built from the embedded template. At the end PrintToPDF returns the PDF bytes in
 * memory, while Print saves files and hands them to Render for printing.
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
	[Print("1099INT-COPY2-FrVwing-2022.pdf")]
	public class Print_1099INT_COPY2_FrVwing_2022 : LanviLor.IPrint
	{
		/// <summary>
		/// Name of the embedded template resource. GetManifestResourceStream looks for it in the
		/// executing assembly, so the template must be embedded there under exactly this name.
		/// </summary>
		public const string RESOURCE_NAME = "d4a86d90-e0d5-4d77-b937-a60a0504a9f0";

		/// <summary>
		/// Number of form slots on one template page. FillFormsData uses it as the page size and as
		/// the highest suffix added to '#' field names, so here every such name ends in 1.
		/// </summary>
		public const int FORMS_PER_PAGE = 1;

		/// <summary>
		/// Keeps, in input order, only objects whose runtime type implements or derives from
		/// I_1099_INT. Any other object in a mixed list is dropped without error.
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
			// An empty selection stops here, before the template is opened. A list with no
			// 1099-INT items therefore throws instead of producing a blank document.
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
			var formsToPrint = FillFormsData(printableItems, Print_1099INT_COPY2_FrVwing_2022.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			// The third argument is true only when PrintType is Test. IsDraft is passed through
			// unchanged.
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				// Each inner list holds the fields of one page and pages are applied in sequence,
				// so page order follows the order of the selected forms.
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// Generate saves to a path, so the PDF goes to a temp file first. The bytes are then
			// read into memory and the file is deleted. The stream is rewound to 0 so callers read
			// from the start.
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
			var formsToPrint = FillFormsData(printableItems, Print_1099INT_COPY2_FrVwing_2022.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			var resulfFiles = pdfGenerator.SaveToFiles();
			// Render receives the saved files together with the pre-printed position and size
			// offsets from the parameters, and then prints them.
			var pdfRenderer = new LanviLor.Render(resulfFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
			pdfRenderer.PrintPdf();
		}

		/// <summary>
		/// Groups per-form field lists into pages and gives each slot unique field names by adding
		/// the slot number to any name that contains '#'. Each item is cloned first, so the
		/// caller's FieldData objects keep their original names.
		/// </summary>
		private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage){
			var formsData = new List<List<FieldData>>();

			// Combined mode fills every slot with the same recipient. With N slots, each form
			// gives one page holding N copies suffixed 1 to N, and here N is 1.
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
					// A page is flushed once the slot counter reaches the page size. The counter
					// is reset to 0 because the increment below brings it back to 1. With one
					// slot, forms A and B become two pages, A1 and B1.
					if (localCount >= numberOfFormsPerPage)
					{
						formsData.Add(localData);
						//Clean data
						localCount = 0;
						localData = new List<FieldData>();
					}
					localCount++;
				}
				// A partly filled last page is still added. With empty data nothing is added and
				// the result is empty.
				if (localData.Count > 0)
					formsData.Add(localData);
			}
			return formsData;
		}
	}
}
