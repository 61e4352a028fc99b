using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.IO;
using FireFormData;
using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
    /// <summary>Main Class of the printing functions for Form: 5132 LDC 1099DIV 2022 Backer-FrVwng</summary>
    [FormTypeAttribute("1099-DIV")]
    [FormYearAttribute(2022)]
    [PrintAttribute("5132_LDC-1099DIV-2022-Backer-FrVwng.pdf")]
	public class Print_5132_LDC_1099DIV_2022_Backer_FrVwng : IPrint
    {
      /// <summary>
      /// Must be exactly the name of an embedded resource, or GetManifestResourceStream returns
      /// null.
      /// </summary>
      public const string RESOURCE_NAME = "a1551694-34ab-4233-8bcc-b11e1e35be4c";
		/// <summary>
		/// With 1, every form gets a separate page and each '#' field gets the suffix 1 in either
		/// FillFormsData branch.
		/// </summary>
		public const int FORMS_PER_PAGE = 1;

    /// <summary>Converts List of objects to a List of I_1099_DIV</summary>
    /// <param name="objects">Object that would be a 1099 DIV Type</param>
    /// <returns>list where all objects implement I_1099_DIV</returns>
    public List<I_1099_DIV> ExtractOperableItems(List<object> objects)
    {
      // Filter to work only with items that implements the I_1099_DIV interface
      Type t = typeof(I_1099_DIV);
      // Each entry has GetType called on it, so a null entry throws; non-I_1099_DIV entries are
      // dropped while order is kept.
      List<I_1099_DIV> toBePrinted = objects.Where(q => t.IsAssignableFrom(q.GetType()))
        .Select(q => (I_1099_DIV)q)
        .ToList();
      return toBePrinted;
    }

    /// <summary>Print multiple _1099_DIV forms to a PDF.</summary>
    /// <param name="forms">Array of objects to be printed.</param>
    /// <param name="parameters">Class of selected printing parameters.</param>
    /// <returns>PDF file as MemoryStream.</returns>
    public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
      {
        List<I_1099_DIV> toBePrinted = ExtractOperableItems(forms);
        // Stops on an empty result instead of producing a PDF with no filled pages.
        if (toBePrinted.Count == 0)
        {
          throw new Exception("No printable forms found");
        }

        // Convert the form items into FormFieldsData requirement for this instance
        List<List<FieldData>> data = new List<List<FieldData>>();
        foreach (var to in toBePrinted)
        {
          // Only _1099_DIV instances can be filled; another I_1099_DIV type gives null here and
          // fails on ToFieldData.
          _1099_DIV f = (to as _1099_DIV);

          data.Add(f.ToFieldData());
        }

        var modData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Multiple);

        var assembly = Assembly.GetExecutingAssembly();
        Stream manifestResourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
        Generate generate = new Generate(manifestResourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single)
        {
        };

        // Duplicate the pdf pages to allow per page modification
        foreach (var d in modData)
        {
          generate.ApplyDataToPage(d);
        }

        // The file is loaded fully into memory before deletion, so the returned stream does not
        // depend on it.
        string tempPath = Path.GetTempFileName();
        generate.Save(tempPath);

        var m = new MemoryStream(File.ReadAllBytes(tempPath));
        m.Position = 0;
        File.Delete(tempPath);

        return m;
      }

    /// <summary>Print multiple _1099_DIV forms on a cover layer.</summary>
    /// <param name="forms">Array of objects to be printed.</param>
    /// <param name="parameters">Class of selected printing parameters.</param>
    public void Print(List<object> forms, PrintParameters parameters)
      {
        List<I_1099_DIV> toBePrinted = ExtractOperableItems(forms);
        if (toBePrinted.Count == 0)
        {
          throw new Exception("No printable forms found");
        }

        // Convert the form items into FormFieldsData requirement for this instance
        List<List<FieldData>> data = new List<List<FieldData>>();
        foreach (var to in toBePrinted)
        {
          _1099_DIV f = (to as _1099_DIV);

          data.Add(f.ToFieldData());
        }

        var modData = FillFormsData(data, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Multiple);

        var assembly = Assembly.GetExecutingAssembly();
        Stream manifestResourceStream = assembly.GetManifestResourceStream(RESOURCE_NAME);
        Generate generate = new Generate(manifestResourceStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Single)
        {
        };

        // Duplicate the pdf pages to allow per page modification
        foreach (var d in modData)
        {
          generate.ApplyDataToPage(d);
        }

        var pageFiles = generate.SaveToFiles();
        Render render = new Render(pageFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
        render.PrintPdf();
      }

    /// <summary>
    /// Groups field lists into pages. With 3 per page, same recipient gives each form one page
    /// carrying Box#1, Box#2, Box#3; different recipients split 5 forms into pages of 3 and 2,
    /// suffixed 1-3 then 1-2.
    /// </summary>
    private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
    {
      var ret = new List<List<FieldData>>();

      if (sameRecipientPerPage)
      {
        // Same recipient so every line just need to be duplicated x time on each page
        foreach (var list in data)
        {
          var fieldsList = new List<FieldData>();
          for (int i = 1; i <= numberOfFormsPerPage; i++)
          {
            // Every line has, field by field, a # where to put the line duplicate number
            foreach (var item in list)
            {
              // The slot number follows the whole name instead of replacing '#': slot 2 turns
              // 'Amount#' into 'Amount#2', slot 10 into 'Amount#10'.
              var cloneItem = item.Clone();
              // Append the current iteration number to names holding a hashtag (#)
              if (cloneItem.Name.Contains("#"))
                cloneItem.Name += i;
              fieldsList.Add(cloneItem);
            }
          }
          ret.Add(fieldsList);
        }
      }
      else
      {
        // recipient is differents
        int iterations = 1;
        var fieldsList = new List<FieldData>();
        foreach (var list in data)
        {
          // Every line has, field by field, a # where to put the line duplicate number
          foreach (var item in list)
          {
            var cloneItem = item.Clone();
            // Append the current iteration number to names holding a hashtag (#)
            if (cloneItem.Name.Contains("#"))
              cloneItem.Name += iterations;
            fieldsList.Add(cloneItem);
          }
          if (iterations >= numberOfFormsPerPage)
          {
            ret.Add(fieldsList);
            // Reset to 0 because the increment below makes it 1 for the next page's first slot.
            iterations = 0;
            fieldsList = new List<FieldData>();
          }
          iterations++;
        }
        // Add to return the list if some fields remain
        if (fieldsList.Count > 0)
        {
          // A final, partly filled page is still added to the result.
          ret.Add(fieldsList);
        }
      }
      return ret;
    }
  }
}
