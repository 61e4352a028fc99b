/*
 * Fills an embedded 1099-B PDF template with the 1099-B records picked from a mixed object list,
 * then returns the PDF as a stream or gives saved page files to Render for printing. Both entry
 * points select records with ExtractOperableItems, take each record's fields from ToFieldData,
 * group them into pages with FillFormsData and apply the pages in order to a Generate built from
 * the embedded resource. With FORMS_PER_PAGE at 0, how pages are filled depends wholly on the form
 * kind.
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
  [Print( "5154_LBB-1099B-2022-Backer.pdf" )]
  [FormYear(2022)]
  public class Print_5154_LBB_1099B_2022_Backer : IPrint
    {
        public const string RESOURCE_NAME = "616e7ac4-3ca7-4507-8bf6-614dc51c1c93";
        /// <summary>
        /// At 0, a Federal kind gives one empty field list per recipient, because the copy loop
        /// never runs. Any other kind gives one recipient per page, because counter &gt;= 0 always
        /// holds, with # fields ending in 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;
/// <summary>
/// Picks the I_1099_B items by runtime type and keeps their order; other objects are skipped, and a
/// null entry throws.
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

      // With no 1099-B records the call stops here, before the resource is opened.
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
            // Resolves the template by this manifest name; GetManifestResourceStream returns null
            // when the assembly embeds no resource by that name.
            Stream resource = assembly.GetManifestResourceStream(Print_5154_LBB_1099B_2022_Backer.RESOURCE_NAME);
            Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

            foreach (List<FieldData> pageData in readyPages)
            {
                gen.ApplyDataToPage(pageData);
                
            }
            // GetTempFileName creates the file and Save fills it. Its bytes are copied into memory
            // so the file can be deleted before the stream is returned.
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
            Stream resource = assembly.GetManifestResourceStream(Print_5154_LBB_1099B_2022_Backer.RESOURCE_NAME);
            Generate gen = new Generate(resource, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.CUT);

            foreach (List<FieldData> pageData in readyPages)
            {
                gen.ApplyDataToPage(pageData);
                
            }
            // Print ends differently: each page is saved to its own file, and Render gets the list
            // along with the pre-printed offsets.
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
          // Runs numberOfFormsPerPage times, so the page holds that many copies of one recipient;
          // at 0, as here, it holds none.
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
            if (fdc.Name.Contains("#"))
            { fdc.Name += subFormCouner; }
            thisFD.Add(fdc);
          }
          // A page closes once the slot reaches numberOfFormsPerPage; at 0 this is true after each
          // recipient.
          if (subFormCouner >= numberOfFormsPerPage)
          {
            ready2print.Add(thisFD); subFormCouner = 0;
            thisFD = new List<FieldData>();
          }

          subFormCouner++;
        }
        // At 0 this list is always empty here, because every recipient has already closed a page.
        if (thisFD.Count > 0)//fill the last page
        { ready2print.Add(thisFD); }
      }
      return ready2print;
    }
  }
}
