/*
 * Prints 1099-INT records on the embedded template for this layout, one form per page. Both public
 * entry points select the I_1099_INT items, convert each to FieldData, and split the results into
 * pages with FillFormsData. They then load the template into Generate and apply one page at a
 * time. PrintToPDF ends by returning an in-memory PDF, while Print saves files and prints them
 * through Render with the offsets from the parameters.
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
	[Print("5121_LIB-1099INT-2022_FrVwng.pdf")]
	public class Print_5121_LIB_1099INT_2022_FrVwng : LanviLor.IPrint
	{
		/// <summary>
		/// Manifest resource name of this layout's template. It must match the resource embedded in
		/// the executing assembly, or the lookup fails.
		/// </summary>
		public const string RESOURCE_NAME = "ba55f40d-5784-4809-acfb-e8a9b6eb0096";

		/// <summary>
		/// One slot per page, so FillFormsData puts each form on its own page and adds the suffix 1
		/// to '#' field names.
		/// </summary>
		public const int FORMS_PER_PAGE = 1;

		/// <summary>
		/// Filters by runtime type with IsAssignableFrom, so subclasses and implementers of
		/// I_1099_INT pass. The order of the remaining items is kept.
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
			// The check runs before any template work, so input with no 1099-INT items ends with
			// this exception.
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
			var formsToPrint = FillFormsData(printableItems, Print_5121_LIB_1099INT_2022_FrVwng.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			// IsDraft is passed as given, and the last flag is set only for the Test print type.
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				// Pages are applied in the order FillFormsData returned them, which follows the
				// order of the input forms.
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// The PDF is saved to a temp path, read back fully into a MemoryStream, and the file
			// is deleted. Position is reset so the returned stream is read from its first byte.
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
			var formsToPrint = FillFormsData(printableItems, Print_5121_LIB_1099INT_2022_FrVwng.FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Combined);
			

			// Generate the pdf
			
			var assembly = Assembly.GetExecutingAssembly();
			var resourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
			var pdfGenerator = new LanviLor.Generate(resourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Test);
			foreach (var formData in formsToPrint)
			{
				pdfGenerator.ApplyDataToPage(formData);
			}
						
			// On the printing path, the output is saved as files and Render sends them to print,
			// adjusted by PrePrintedOffset and PrePrintedSizeOffset.
			var resulfFiles = pdfGenerator.SaveToFiles();
			var pdfRenderer = new LanviLor.Render(resulfFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
			pdfRenderer.PrintPdf();
		}

		/// <summary>
		/// Builds one field list per page. Each FieldData is cloned and, when its name contains
		/// '#', the slot number is added to the name so the fields of each slot stay apart. The
		/// input lists are not changed.
		/// </summary>
		private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage){
			var formsData = new List<List<FieldData>>();

			// True for FormKind Combined. Each form is copied into all numberOfFormsPerPage slots
			// of its own page, so with one slot a form gives one page whose '#' names end in 1.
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
					// The counter is reset to 0 here and then incremented, so the next page starts
					// at slot 1. With one slot, three forms give three pages.
					if (localCount >= numberOfFormsPerPage)
					{
						formsData.Add(localData);
						//Clean data
						localCount = 0;
						localData = new List<FieldData>();
					}
					localCount++;
				}
				// A leftover partial page is kept. No page comes out when data is empty.
				if (localData.Count > 0)
					formsData.Add(localData);
			}
			return formsData;
		}
	}
}
