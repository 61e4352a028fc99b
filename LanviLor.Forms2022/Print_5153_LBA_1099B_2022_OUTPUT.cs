/*
 * Turns the 1099-B records in a mixed object list into filled pages of an embedded PDF template,
 * then returns the PDF as a stream (PrintToPDF) or passes saved page files to Render (Print). Both
 * follow the same order: ExtractOperableItems picks the records, ToFieldData gives each record's
 * fields, FillFormsData groups them into pages, and a Generate made from the embedded resource
 * receives each page in turn. Nothing is kept between calls.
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
  [Print( "5153_LBA-1099B-2022-OUTPUT.pdf" )]
  [FormYear(2022)]
  public class Print_5153_LBA_1099B_2022_OUTPUT : IPrint
    {
        public const string RESOURCE_NAME = "b2bfac42-2d1d-470e-a543-6a54ed383330";
        /// <summary>
        /// With 2, a Federal kind puts each recipient on its own page twice, so a field X# becomes
        /// X#1 and X#2. Any other kind pairs recipients: 3 of them give a page with suffixes 1 and
        /// 2, plus a last page with suffix 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;
/// <summary>
/// Keeps, in input order, the objects whose runtime type is assignable to I_1099_B; a null entry
/// makes GetType throw.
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
                // The as cast gives null for an I_1099_B that is not a _1099_B, and ToFieldData
                // then throws.
                _1099_B f = form as _1099_B;
                recipientFieldData.Add(f.ToFieldData());
            }
            //fill empty forms
            List<List<FieldData>> readyPages = this.FillFormsData(recipientFieldData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Federal);

            //Get embedded PDF
            Assembly assembly = Assembly.GetExecutingAssembly();
            Stream resource = assembly.GetManifestResourceStream(Print_5153_LBA_1099B_2022_OUTPUT.RESOURCE_NAME);
            Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

            foreach (List<FieldData> pageData in readyPages)
            {
                gen.ApplyDataToPage(pageData);
                
            }
            // Generate saves to a path, so the bytes go through a temp file into a MemoryStream
            // the caller owns; the file is deleted once it has been read.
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
            Stream resource = assembly.GetManifestResourceStream(Print_5153_LBA_1099B_2022_OUTPUT.RESOURCE_NAME);
            Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

            foreach (List<FieldData> pageData in readyPages)
            {
                gen.ApplyDataToPage(pageData);
                
            }
            // Here the pages are saved as separate files and handed to Render, together with the
            // pre-printed position and size offsets.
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
          // Federal kind: the recipient's whole field list is repeated once per slot on the same
          // page.
          for (int i = 1; i <= numberOfFormsPerPage; i++)
          {
            foreach (FieldData fd in item)
            {
              FieldData fdc = fd.Clone();

              // Only names containing # get the slot number appended; other fields are added again
              // under the same name in each copy.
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
            if (fdc.Name.Contains("#"))
            { fdc.Name += subFormCouner; }
            thisFD.Add(fdc);
          }
          if (subFormCouner >= numberOfFormsPerPage)
          {
            // Starting at 0 lets the increment below put the next page's first recipient in slot
            // 1.
            ready2print.Add(thisFD); subFormCouner = 0;
            thisFD = new List<FieldData>();
          }

          subFormCouner++;
        }
        // A part-filled last page is kept, but only if its recipients gave at least one field.
        if (thisFD.Count > 0)//fill the last page
        { ready2print.Add(thisFD); }
      }
      return ready2print;
    }
  }
}
