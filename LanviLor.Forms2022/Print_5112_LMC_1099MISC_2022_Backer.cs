/*
 * Fills the embedded backer template from 1099-MISC records and either returns the PDF or prints
 * it. Records are selected by interface, each is converted to FieldData, and FillFormsData groups
 * the records into pages that are applied to a Generate on the template. Both public methods share
 * that path and differ only in how the output leaves.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using FireFormData;
using DorbeVo;
using DorbeVo.Forms2022;

namespace LanviLor.Forms2022
{
[FormType("1099-MISC")]
[FormYear(2022)]
[Print("5112_LMC-1099MISC-2022-Backer.pdf")]
public class Print_5112_LMC_1099MISC_2022_Backer:IPrint
{
public const string RESOURCE_NAME = "c57869f4-8108-4c1c-92f3-861499b6db97";
/// <summary>
/// Set to 0, which makes every record end up on a separate page in the packing branch of
/// FillFormsData.
/// </summary>
public const int FORMS_PER_PAGE = 0;

/// <summary>
/// Returns the objects whose runtime type implements I_1099_MISC, in input order.
/// </summary>
public List<I_1099_MISC> ExtractOperableItems(List<object> objects)
{
    Type type = typeof(I_1099_MISC);
    var ret= objects.Where(q=>type.IsAssignableFrom(q.GetType())).Select(q=>(I_1099_MISC)q).ToList();
    return ret;
}


public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
{
    var printable=ExtractOperableItems(forms);
    // Throws when no record passes the filter, before any template is loaded.
    if(printable.Count==0)
        throw new Exception("No printable forms found");
    var forms_data= new List<List<FieldData>>();
    foreach (var q in printable)
    {
        FireFormData.Forms2022._1099_MISC form= q as FireFormData.Forms2022._1099_MISC;
        forms_data.Add(form.ToFieldData());
    }
    var data=FillFormsData(forms_data,FORMS_PER_PAGE,parameters.FormKind==PrintParameters.FormKindEnum.MultipleOnePrint); 
    Assembly a = Assembly.GetExecutingAssembly();
    Stream res ;
    res = a.GetManifestResourceStream(RESOURCE_NAME);
    Generate generate = new Generate(res,parameters.IsDraft,parameters.PrintType==PrintParameters.PrintTypeEnum.Normal);
    foreach (var q in data)
        generate.ApplyDataToPage(q);
    // The temporary file is used only to produce bytes for a MemoryStream and is deleted right
    // after.
    string f = Path.GetTempFileName();
    generate.Save(f);
    var f_memcopy=new MemoryStream(File.ReadAllBytes(f));
    f_memcopy.Position=0;
    File.Delete(f);
    
    return f_memcopy;
        
}

public void Print(List<object> forms,PrintParameters parameters)
{
    var printable=ExtractOperableItems(forms);
    if(printable.Count==0)
        throw new Exception("No printable forms found");
    var forms_data= new List<List<FieldData>>();
    foreach (var q in printable)
    {
        FireFormData.Forms2022._1099_MISC form= q as FireFormData.Forms2022._1099_MISC;
        forms_data.Add(form.ToFieldData());
    }
    var data=FillFormsData(forms_data,FORMS_PER_PAGE,parameters.FormKind==PrintParameters.FormKindEnum.MultipleOnePrint); 
    Assembly a = Assembly.GetExecutingAssembly();
    Stream res ;
    res = a.GetManifestResourceStream(RESOURCE_NAME);
    Generate generate = new Generate(res,parameters.IsDraft,parameters.PrintType==PrintParameters.PrintTypeEnum.Normal);
    foreach (var q in data)
        generate.ApplyDataToPage(q);
    // Page files from SaveToFiles are passed to Render together with the pre-printed offsets.
    List<string> files = generate.SaveToFiles();
    Render render = new Render(files, 
                               parameters.PrePrintedOffset,
                               parameters.PrePrintedSizeOffset);
    render.PrintPdf();
}
    

/// <summary>
/// Builds per-page lists of cloned fields, appending slot numbers to names that contain "#".
/// </summary>
private List<List<FieldData>> FillFormsData(List<List<FieldData>> data,int numberOfFormsPerPage,bool sameRecipientPerPage)
{
    var ret = new List<List<FieldData>>();
    if (sameRecipientPerPage)
    {
        foreach (var q in data)
        { 
            var list = new List<FieldData>();
            for (var number = 1; number <= numberOfFormsPerPage; ++number)
            {
                foreach (var d in q)
                {
                    var copy = d.Clone();
                    if (copy.Name.Contains("#"))
                        copy.Name += number;
                    list.Add(copy);
                }
            }
            ret.Add(list);
        }
    }
    else
    {
        // Packing case with 0 slots: 1 >= 0 is true after the first record, so its page closes at
        // once, number resets, and every later record also gets suffix 1 on its own page.
        var number = 1;
        var list = new List<FieldData>();
        foreach (var q in data)
        {
            foreach (var d in q)
            {
                var copy = d.Clone();
                if (copy.Name.Contains("#"))
                    copy.Name += number;
                list.Add(copy);
            }
            if (number >= numberOfFormsPerPage)
            {
                ret.Add(list);
                number = 0;
                list = new List<FieldData>();
                
            } 
            ++number;
        }
        // Adds any leftover fields; with 0 slots the list is empty here after each record.
        if (list.Count > 0)
            ret.Add(list);
    }
    return ret;
}
}

}
