/*
 * Fills the embedded backer template (FrVwing variant) from 1099-MISC records, one form per page,
 * and returns the PDF as a stream or prints it. Filtered records become FieldData lists,
 * FillFormsData turns them into per-page lists, and each page is applied to a Generate built on
 * the template. The output step is the only difference between the two public methods.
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
[Print("5112_LMC-1099MISC-2022-Backer-FrVwing.pdf")]
public class Print_5112_LMC_1099MISC_2022_Backer_FrVwing:IPrint
{
public const string RESOURCE_NAME = "67d1f853-d94e-4001-8303-604ddbfabaee";
/// <summary>
/// One slot per page, so each record fills exactly one page in either grouping mode.
/// </summary>
public const int FORMS_PER_PAGE = 1;

/// <summary>
/// Keeps objects implementing I_1099_MISC in input order; every other object is skipped.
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
    if(printable.Count==0)
        throw new Exception("No printable forms found");
    var forms_data= new List<List<FieldData>>();
    foreach (var q in printable)
    {
        FireFormData.Forms2022._1099_MISC form= q as FireFormData.Forms2022._1099_MISC;
        forms_data.Add(form.ToFieldData());
    }
    // The MultipleOnePrint flag picks the same-recipient branch of FillFormsData; other values
    // pick the packing branch.
    var data=FillFormsData(forms_data,FORMS_PER_PAGE,parameters.FormKind==PrintParameters.FormKindEnum.MultipleOnePrint); 
    Assembly a = Assembly.GetExecutingAssembly();
    Stream res ;
    res = a.GetManifestResourceStream(RESOURCE_NAME);
    Generate generate = new Generate(res,parameters.IsDraft,parameters.PrintType==PrintParameters.PrintTypeEnum.Normal);
    foreach (var q in data)
        generate.ApplyDataToPage(q);
    // The PDF is copied from a temporary file into memory and the file is deleted, so the returned
    // stream is independent of the disk.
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
    // Saved page files go to Render with the pre-printed position and size offsets.
    List<string> files = generate.SaveToFiles();
    Render render = new Render(files, 
                               parameters.PrePrintedOffset,
                               parameters.PrePrintedSizeOffset);
    render.PrintPdf();
}
    

/// <summary>
/// Returns one list per page with cloned fields, so suffixing names leaves the record's lists
/// untouched.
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
                    // Names containing "#" get the slot number; with one slot, "Box#" becomes
                    // "Box#1".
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
            // With one slot this holds after every record: the page closes, and number goes to 0
            // and back to 1.
            if (number >= numberOfFormsPerPage)
            {
                ret.Add(list);
                number = 0;
                list = new List<FieldData>();
                
            } 
            ++number;
        }
        // A trailing partial page is kept; with one slot the list is always empty here.
        if (list.Count > 0)
            ret.Add(list);
    }
    return ret;
}
}

}
