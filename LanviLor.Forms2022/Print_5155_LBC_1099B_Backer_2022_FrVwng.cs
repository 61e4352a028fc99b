/*
 * Lays 1099-B records onto an embedded PDF template, one recipient per page, and either hands back
 * the PDF as a stream or prints saved page files through Render. The shared path runs
 * ExtractOperableItems to pick records, ToFieldData for each record's fields and FillFormsData to
 * group the fields into pages. A Generate opened on the embedded resource then receives the pages
 * in order. Each call opens its own resource stream and Generate.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

using DorbeVo;

using DorbeVo.Forms2022;

using FireFormData.Forms2022;

namespace LanviLor.Forms2022
{
  /// <summary>
  /// The attributes tag the class as a 1099-B form for 2022 with the named PDF file.
  /// </summary>
  [FormType("1099-B")]
  [Print( "5155_LBC-1099B-Backer-2022-FrVwng.pdf" )]
  [FormYear(2022)]
  public class Print_5155_LBC_1099B_Backer_2022_FrVwng : IPrint
  {
    public const string RESOURCE_NAME = "ceea195d-9051-45cc-ac9c-bf8b63bdac2e";
    /// <summary>
    /// Recipients per page; both print paths pass it to FillFormsData.
    /// </summary>
    public const int FORMS_PER_PAGE = 1;
    /// <summary>
    /// Filters by runtime type so that only I_1099_B objects stay, in input order; a null element
    /// throws from GetType.
    /// </summary>
    public List<I_1099_B> ExtractOperableItems(List<object> objects)
    {
        Type formType = typeof(I_1099_B);
        return objects
            .Where(q => formType.IsAssignableFrom(q.GetType()))
            .Select(q => (I_1099_B)q)
            .ToList();
    }

    public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
    {
      // split out the 1099Bs
      var thisForms = this.ExtractOperableItems(forms);

      // Input without any 1099-B record throws before anything is generated.
      if (thisForms.Count == 0)
        throw new Exception("No printable forms found");
      
      //fill in your type of forms
      List<List<FieldData>> recipientFieldData = new List<List<FieldData>>();
      foreach (I_1099_B form in thisForms)
      {
        // Each record must be a _1099_B; any other I_1099_B leaves f null, and ToFieldData then
        // throws.
        _1099_B f = form as _1099_B;
        recipientFieldData.Add(f.ToFieldData());
      }
      //fill empty forms
      List<List<FieldData>> readyPages = this.FillFormsData(recipientFieldData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Federal);

      //Get embedded PDF
      Assembly assembly = Assembly.GetExecutingAssembly();
      // Returns null if the assembly embeds no resource by this name.
      Stream resource = assembly.GetManifestResourceStream(Print_5155_LBC_1099B_Backer_2022_FrVwng.RESOURCE_NAME);
      Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

      foreach (List<FieldData> pageData in readyPages)
      {
        gen.ApplyDataToPage(pageData);
      }
      // The PDF passes through a temp file because Generate saves to a path; the bytes are copied
      // into memory and the file is removed.
      string tempFile = System.IO.Path.GetTempFileName();
      gen.Save(tempFile);
      var returnValue = new MemoryStream(System.IO.File.ReadAllBytes(tempFile));
      returnValue.Position = 0;
      File.Delete(tempFile);
      return returnValue;
    }

    public void Print(List<object> forms, PrintParameters parameters)
    {
      var thisForms = this.ExtractOperableItems(forms);

      if (thisForms.Count == 0)
        throw new Exception("No printable forms found");

      //fill in your type of forms
      List<List<FieldData>> recipientFieldData = new List<List<FieldData>>();
      foreach (I_1099_B form in thisForms)
      {
        _1099_B f = form as _1099_B;
        recipientFieldData.Add(f.ToFieldData());
      }
      //fill empty forms
      List<List<FieldData>> readyPages = this.FillFormsData(recipientFieldData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Federal);

      //Get embedded PDF
      Assembly assembly = Assembly.GetExecutingAssembly();
      Stream resource = assembly.GetManifestResourceStream(Print_5155_LBC_1099B_Backer_2022_FrVwng.RESOURCE_NAME);
      Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

      foreach (List<FieldData> pageData in readyPages)
      {
        gen.ApplyDataToPage(pageData);
      }
      // Pages are saved as separate files for Render, which also takes the pre-printed offsets.
      List<string> tempfiles = gen.SaveToFiles();
      Render renderPdf = new Render(tempfiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
      renderPdf.PrintPdf();
    }

    //use this to fill pages with empty forms if needed
    private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
    {
      List<List<FieldData>> ready2print = new List<List<FieldData>>();
      // Federal: every recipient gets a page of numberOfFormsPerPage copies of its fields, which
      // here is a single copy.
      if (sameRecipientPerPage)
      {
        foreach (List<FieldData> item in data)
        {
          List<FieldData> oneRecipientPage = new List<FieldData>();
          for (int i = 1; i <= numberOfFormsPerPage; i++)
          {
            foreach (FieldData fd in item)
            {
              FieldData fdc = fd.Clone();

              // Appending the copy number, as in X# to X#1, applies only to names containing #.
              if (fdc.Name.Contains("#"))
              { fdc.Name += i; }

              oneRecipientPage.Add(fdc);
            }
          }
          ready2print.Add(oneRecipientPage);
        }
      }
      else
      {
        // Other kinds: this is the slot the next recipient fills on the current page, from 1 up to
        // numberOfFormsPerPage.
        int subFormCouner = 1;
        List<FieldData> thisFD = new List<FieldData>();
        foreach (List<FieldData> item in data)
        {
          foreach (FieldData fd in item)
          {
            FieldData fdc = fd.Clone();
            if (fdc.Name.Contains("#"))
            { fdc.Name += subFormCouner; }
            thisFD.Add(fdc);
          }
          // At 1 this holds for each recipient, so each one is added as its own page and the slot
          // goes back to 1 after the increment.
          if (subFormCouner >= numberOfFormsPerPage)
          {
            ready2print.Add(thisFD); subFormCouner = 0;
            thisFD = new List<FieldData>();
          }

          subFormCouner++;
        }
        if (thisFD.Count > 0)//fill the last page
        { ready2print.Add(thisFD); }
      }
      return ready2print;
    }


  }
}
