/*
 * Fills 1099-INT records into the embedded template for this layout, one form per page. Both
 * PrintToPDF and Print pick the I_1099_INT objects out of the input and convert each to FieldData.
 * FillFormsData then arranges them into pages, and each page is applied to a Generate loaded with
 * the template. PrintToPDF finishes with the PDF in a rewound memory stream, while Print saves
 * files and sends them to Render with the pre-printed offsets.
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
	[Print("5122_L1C-1099INT-2022-Backer-FrVwing.pdf")]
	public class Print_5122_L1C_1099INT_2022_Backer_FrVwing : LanviLor.IPrint
	{
		/// <summary>
		/// Name under which the template is embedded in the executing assembly.
		/// GetManifestResourceStream finds the resource by this exact name.
		/// </summary>
		public const string RESOURCE_NAME = "81732ddb-02dd-4ae0-8f21-521e2959fab6";

		/// <summary>
		/// One slot per page. FillFormsData therefore makes one page per form and adds the suffix 1
		/// to every '#' field name.
		/// </summary>
		public const int FORMS_PER_PAGE = 1;

		/// <summary>
		/// Selects objects whose runtime type can be assigned to I_1099_INT, keeping their order.
		/// Objects of any other type are left out without error.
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
			// No 1099-INT items means this exception is thrown before the template is loaded or
			// any output is made.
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
			var formsToPrint = FillFormsData(printableItems, Print_5122_L1C_1099INT_2022_Backer_FrVwing.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			// The third argument is true only for the Test print type, and IsDraft is passed as
			// given.
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				// Pages are applied one after another in the order FillFormsData produced them.
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// Generate saves to a file, so the PDF is written to a temp path, read back into
			// memory, and the file is deleted. The stream position is set to 0 before it is
			// returned.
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
			var formsToPrint = FillFormsData(printableItems, Print_5122_L1C_1099INT_2022_Backer_FrVwing.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// For printing, the output is saved as files and Render prints them with
			// PrePrintedOffset and PrePrintedSizeOffset applied.
			var resulfFiles = pdfGenerator.SaveToFiles();
			var pdfRenderer = new LanviLor.Render(resulfFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
			pdfRenderer.PrintPdf();
		}

		/// <summary>
		/// Returns one FieldData list per page. Each item is cloned and gets the slot number added
		/// to its name when the name contains '#', so the caller's lists keep their original names.
		/// </summary>
		private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage){
			var formsData = new List<List<FieldData>>();

			// Set when FormKind is Combined. The same form fills every slot on its page, so with
			// one slot a form's page holds one copy whose '#' names end in 1.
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
					// The page is flushed when the counter reaches the page size, then the counter
					// is reset to 0 so the increment below starts the next page at slot 1. With
					// one slot, each form gives its own page.
					if (localCount >= numberOfFormsPerPage)
					{
						formsData.Add(localData);
						//Clean data
						localCount = 0;
						localData = new List<FieldData>();
					}
					localCount++;
				}
				// Keeps a partial final page if one is left. Empty data returns an empty list.
				if (localData.Count > 0)
					formsData.Add(localData);
			}
			return formsData;
		}
	}
}
