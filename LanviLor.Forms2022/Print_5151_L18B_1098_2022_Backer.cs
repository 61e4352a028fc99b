/*
 * Fills the 2022 1098 backer template, read from an embedded resource, and returns it as a PDF
 * stream or prints it. Both entry points share the same steps in order: I_1098 objects are
 * selected and converted to FieldData lists. FillFormsData then shapes those lists into pages with
 * a slot count of zero, and each page is applied to a Generate opened on RESOURCE_NAME. Only the
 * output step differs between the two methods.
 */
using DorbeVo;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;

namespace LanviLor.Forms2022
{
    /// <summary>
    /// 2022 PDF for 1098 backer
    /// </summary>
    [FormType("1098")]
    [FormYear(2022)]
    [Print("5151_L18B-1098-2022-Backer.pdf")]
    public class Print_5151_L18B_1098_2022_Backer : IPrint
    {
        public const string RESOURCE_NAME = "4da77537-c1f5-4371-a835-4e872a05fe76";
        /// <summary>
        /// Zero slots. In recipient mode, FillFormsData's slot loop never runs, and in batch mode
        /// every form closes a page at once.
        /// </summary>
        public const int FORMS_PER_PAGE = 0;
       public List<DorbeVo.Forms2022.I_1098> ExtractOperableItems(List<object> objects)
        {
            Type _type = typeof(DorbeVo.Forms2022.I_1098);
            // Selects and casts the objects whose runtime type is assignable to I_1098, keeping
            // their order. Other types are dropped, and a null element throws at GetType.
            List<DorbeVo.Forms2022.I_1098> items = objects.Where(q => _type.IsAssignableFrom(q.GetType())).Select(q => (DorbeVo.Forms2022.I_1098)q ).ToList();
            return items; 
        }
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        { //List of Forms
            List<DorbeVo.Forms2022.I_1098> operableItems = ExtractOperableItems(forms);
            // No I_1098 object in the input, including an empty list, stops here with an
            // exception.
            if (operableItems.Count == 0) throw new Exception("No printable forms found");
            List<List<FieldData>> dataToPrint = new List<List<FieldData>>();
            foreach (DorbeVo.Forms2022.I_1098 form in operableItems)
            {
                FireFormData.Forms2022._1098 _1098 = form as FireFormData.Forms2022._1098;
                dataToPrint.Add(_1098.ToFieldData());
            }
            // The Recipient kind selects the one-page-per-form branch. Any other kind selects the
            // batching branch.
            List<List<FieldData>> fulldata = FillFormsData(dataToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Recipient);
            //Generate Processing
            System.Reflection.Assembly asm = System.Reflection.Assembly.GetExecutingAssembly();
            Stream stream = asm.GetManifestResourceStream(Print_5151_L18B_1098_2022_Backer.RESOURCE_NAME);
            Generate generate = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Normal);

            foreach (List<FieldData> data in fulldata)
            {
                generate.ApplyDataToPage(data);
            }
            //Output
            string outputFileName = System.IO.Path.GetTempFileName();
            // Saved to a temporary file, copied into memory, then deleted, so only the returned
            // MemoryStream remains and the caller must dispose it.
            generate.Save(outputFileName);
            MemoryStream ms = new MemoryStream(System.IO.File.ReadAllBytes(outputFileName));
            ms.Position = 0;//reset stream
            File.Delete(outputFileName);//get rid of temp file
            return ms;//return
        }
        public void Print(List<object> forms, PrintParameters parameters)
        {
            //List of Forms
            List<DorbeVo.Forms2022.I_1098> operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0) throw new Exception("No printable forms found");
            List<List<FieldData>> dataToPrint = new List<List<FieldData>>();
            foreach (DorbeVo.Forms2022.I_1098 form in operableItems)
            {
                FireFormData.Forms2022._1098 _1098 = form as FireFormData.Forms2022._1098;
                dataToPrint.Add(_1098.ToFieldData());
            }
            List<List<FieldData>> fulldata = FillFormsData(dataToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Recipient);

            //Generate Processing
            System.Reflection.Assembly asm = System.Reflection.Assembly.GetExecutingAssembly();
            Stream stream = asm.GetManifestResourceStream(Print_5151_L18B_1098_2022_Backer.RESOURCE_NAME);
            Generate generate = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Normal);

            foreach (List<FieldData> data in fulldata)
            {
                generate.ApplyDataToPage(data);
            }            
            //Output
            List<string> outputFiles = generate.SaveToFiles();
            //if there are pre-printed forms values, act with the values
            Render p2p = new Render(outputFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);             
            // PrintPdf handles the files from SaveToFiles using the pre-printed offset and size
            // offset given to Render. Print returns nothing.
            p2p.PrintPdf();
        }
        private List<List<FieldData>> FillFormsData( List<List< FieldData >> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            List<List<FieldData>> results = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach(List<FieldData> recipientData in data)
                {
                    List<FieldData> datum1 = new List<FieldData>();
                    // With numberOfFormsPerPage at 0, this loop runs zero times. Each recipient
                    // therefore contributes an empty field list, which is still added as a page.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (FieldData d in recipientData)
                        {
                            FieldData fd = d.Clone();
                            if (fd.Name.Contains("#")) fd.Name = $"{fd.Name}{i}";
                            datum1.Add(fd);
                        }
                    }
                    results.Add(datum1);
                }
            }
            else
            {
                int i = 1;
                List<FieldData> datum1 = new List<FieldData>();
                foreach(List<FieldData> recipientData in data)
                {
                    foreach (FieldData d in recipientData)
                    {
                        FieldData fd = d.Clone();
                        if (fd.Name.Contains("#")) fd.Name = $"{fd.Name}{i}";
                        datum1.Add(fd);
                    }
                    // With 0 slots, i starts at 1 and 1 >= 0 holds after every form. Each form
                    // becomes its own page with "#" names suffixed 1.
                    if (i >= numberOfFormsPerPage)
                    {                        
                        results.Add(datum1);
                        i = 0;
                        datum1 = new List<FieldData>();
                    }
                    i++;
                }
                // Adds any leftover page. With 0 slots nothing is left over, because every form
                // already closed its page.
                if (datum1.Count > 0) results.Add(datum1);
            }
            return results;
        }
    }
}
