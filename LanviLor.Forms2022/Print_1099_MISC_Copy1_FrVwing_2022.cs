/*
 * Fills a 1099-MISC template embedded in the assembly from 1099-MISC records, then either returns
 * the PDF as a stream or prints it. Both entry points run the same steps: filter the incoming
 * objects, turn each record into a FieldData list, group those lists into pages with
 * FillFormsData, and apply each page to a Generate built on the template. With FORMS_PER_PAGE at
 * 1, each page carries one form.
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
[Print("1099-MISC-Copy1-FrVwing_2022.pdf")]
public class Print_1099_MISC_Copy1_FrVwing_2022:IPrint
{
/// <summary>
/// Manifest resource name that both PrintToPDF and Print load the template stream from.
/// </summary>
public const string RESOURCE_NAME = "80377664-c89d-4405-be00-757df2a9ecb6";
public const int FORMS_PER_PAGE = 1;

/// <summary>
/// Keeps only objects whose runtime type implements I_1099_MISC, in input order; all other objects
/// are dropped.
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
    // MultipleOnePrint makes each record fill every slot of its own page; any other FormKind packs
    // different records into consecutive slots.
    var data=FillFormsData(forms_data,FORMS_PER_PAGE,parameters.FormKind==PrintParameters.FormKindEnum.MultipleOnePrint); 
    Assembly a = Assembly.GetExecutingAssembly();
    Stream res ;
    res = a.GetManifestResourceStream(RESOURCE_NAME);
    Generate generate = new Generate(res,parameters.IsDraft,parameters.PrintType==PrintParameters.PrintTypeEnum.Normal);
    foreach (var q in data)
        generate.ApplyDataToPage(q);
    // The PDF is saved to a temporary file and copied into a MemoryStream so the file can be
    // deleted before returning; the caller gets a stream that does not depend on that file.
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
    // Unlike PrintToPDF, the filled pages are saved to files that Render prints using the
    // pre-printed offsets.
    List<string> files = generate.SaveToFiles();
    Render render = new Render(files, 
                               parameters.PrePrintedOffset,
                               parameters.PrePrintedSizeOffset);
    render.PrintPdf();
}
    

/// <summary>
/// Returns one FieldData list per page, cloning every field so that renaming never changes the
/// record's own lists.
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
                    // A field name containing "#" gets the slot number appended, so each slot on a
                    // page has distinct names; with one slot, "Box#" becomes "Box#1".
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
            // Since 1 >= 1 holds after every record, each record closes its own page and the
            // suffix stays 1.
            if (number >= numberOfFormsPerPage)
            {
                ret.Add(list);
                number = 0;
                list = new List<FieldData>();
                
            } 
            ++number;
        }
        // Adds a last, partly filled page; with one form per page the list is already empty at
        // this point.
        if (list.Count > 0)
            ret.Add(list);
    }
    return ret;
}
}

}
