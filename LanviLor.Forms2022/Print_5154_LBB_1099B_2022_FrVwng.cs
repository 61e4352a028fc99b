/*
 * Prints 1099-B records onto an embedded PDF template one recipient per page, returning a PDF
 * stream from PrintToPDF or sending saved page files through Render from Print. Each entry point
 * filters the input with ExtractOperableItems, gets each record's field list from ToFieldData,
 * lays the lists out with FillFormsData and applies the resulting pages in order to a Generate
 * opened on the embedded resource. Calls share no state.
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
  [FormType("1099-B")]
  [Print( "5154_LBB-1099B-2022-FrVwng.pdf" )]
  [FormYear(2022)]
  public class Print_5154_LBB_1099B_2022_FrVwng : IPrint
  {
    /// <summary>
    /// Manifest resource name of the template that both print paths open.
    /// </summary>
    public const string RESOURCE_NAME = "3d94b1b6-7d21-4c8d-a03a-a1ebaaad6e06";
    /// <summary>
    /// Recipients per page; both print paths pass it to FillFormsData.
    /// </summary>
    public const int FORMS_PER_PAGE = 1;
    /// <summary>
    /// Returns the inputs whose runtime type is assignable to I_1099_B, in their original order;
    /// null entries make GetType throw.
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

      if (thisForms.Count == 0)
        throw new Exception("No printable forms found");
      
      //fill in your type of forms
      List<List<FieldData>> recipientFieldData = new List<List<FieldData>>();
      foreach (I_1099_B form in thisForms)
      {
        // ToFieldData is reached only through _1099_B: for another I_1099_B type, f is null and
        // this line throws.
        _1099_B f = form as _1099_B;
        recipientFieldData.Add(f.ToFieldData());
      }
      //fill empty forms
      List<List<FieldData>> readyPages = this.FillFormsData(recipientFieldData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Federal);

      //Get embedded PDF
      Assembly assembly = Assembly.GetExecutingAssembly();
      Stream resource = assembly.GetManifestResourceStream(Print_5154_LBB_1099B_2022_FrVwng.RESOURCE_NAME);
      // IsDraft and the CUT print type are passed to Generate as flags.
      Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

      foreach (List<FieldData> pageData in readyPages)
      {
        gen.ApplyDataToPage(pageData);
      }
      // Generate writes to a path, so the PDF is saved to a temp file, read into a MemoryStream
      // the caller owns, and then the file is deleted.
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
      Stream resource = assembly.GetManifestResourceStream(Print_5154_LBB_1099B_2022_FrVwng.RESOURCE_NAME);
      Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

      foreach (List<FieldData> pageData in readyPages)
      {
        gen.ApplyDataToPage(pageData);
      }
      // Instead of returning one PDF, Print saves page files and lets Render handle them with the
      // pre-printed offsets.
      List<string> tempfiles = gen.SaveToFiles();
      Render renderPdf = new Render(tempfiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
      renderPdf.PrintPdf();
    }

    //use this to fill pages with empty forms if needed
    private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
    {
      List<List<FieldData>> ready2print = new List<List<FieldData>>();
      if (sameRecipientPerPage)
      {
        foreach (List<FieldData> item in data)
        {
          List<FieldData> oneRecipientPage = new List<FieldData>();
          // At FORMS_PER_PAGE 1 this loop runs once, so a Federal page holds one copy with #
          // fields ending in 1.
          for (int i = 1; i <= numberOfFormsPerPage; i++)
          {
            foreach (FieldData fd in item)
            {
              FieldData fdc = fd.Clone();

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
        int subFormCouner = 1;
        List<FieldData> thisFD = new List<FieldData>();
        foreach (List<FieldData> item in data)
        {
          foreach (FieldData fd in item)
          {
            FieldData fdc = fd.Clone();
            // The slot number is appended only to names containing #; other fields keep their
            // name.
            if (fdc.Name.Contains("#"))
            { fdc.Name += subFormCouner; }
            thisFD.Add(fdc);
          }
          // At 1 every recipient closes its page at once, so both branches give the same layout:
          // one recipient per page, in slot 1.
          if (subFormCouner >= numberOfFormsPerPage)
          {
            ready2print.Add(thisFD); subFormCouner = 0;
            thisFD = new List<FieldData>();
          }

          subFormCouner++;
        }
        // Holds the recipients left over when their count does not fill the last page; empty field
        // lists add no page.
        if (thisFD.Count > 0)//fill the last page
        { ready2print.Add(thisFD); }
      }
      return ready2print;
    }


  }
}
