/*
 * Fills an embedded 1099-MISC template that holds two forms per page from 1099-MISC records, and
 * either returns the PDF or prints it. Records are filtered by interface, converted to FieldData
 * lists, and then grouped into pages by FillFormsData. The two public methods differ only in
 * output. PrintToPDF reads a temporary file back into memory, while Print sends saved page files
 * to Render.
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
[Print("1099-MISC_CopyB_Copy2_WthInstrctns_2022.pdf")]
public class Print_1099_MISC_CopyB_Copy2_WthInstrctns_2022:IPrint
{
public const string RESOURCE_NAME = "82db1ebf-d1fb-4449-9898-f8ddb585970b";
/// <summary>
/// Slot count per page; FillFormsData numbers field suffixes 1 and 2 from this value.
/// </summary>
public const int FORMS_PER_PAGE = 2;

/// <summary>
/// Filters by runtime type against I_1099_MISC and keeps input order; non-matching objects are
/// dropped.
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
    // In MultipleOnePrint mode each record is repeated in both slots; otherwise consecutive
    // records share a page.
    var data=FillFormsData(forms_data,FORMS_PER_PAGE,parameters.FormKind==PrintParameters.FormKindEnum.MultipleOnePrint); 
    Assembly a = Assembly.GetExecutingAssembly();
    Stream res ;
    res = a.GetManifestResourceStream(RESOURCE_NAME);
    Generate generate = new Generate(res,parameters.IsDraft,parameters.PrintType==PrintParameters.PrintTypeEnum.Normal);
    foreach (var q in data)
        generate.ApplyDataToPage(q);
    // The temporary file is removed once its bytes are copied, so the returned MemoryStream is the
    // only copy.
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
    List<string> files = generate.SaveToFiles();
    Render render = new Render(files, 
                               parameters.PrePrintedOffset,
                               parameters.PrePrintedSizeOffset);
    render.PrintPdf();
}
    

/// <summary>
/// Produces a list of cloned, renamed fields for each page, leaving the source lists unchanged.
/// </summary>
private List<List<FieldData>> FillFormsData(List<List<FieldData>> data,int numberOfFormsPerPage,bool sameRecipientPerPage)
{
    var ret = new List<List<FieldData>>();
    if (sameRecipientPerPage)
    {
        foreach (var q in data)
        { 
            var list = new List<FieldData>();
            // Same-recipient case: each record's fields are added twice, with "#" names suffixed 1
            // and then 2, giving one page per record.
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
            // Worked example with records A, B and C: A gets suffix 1 and stays open; B gets
            // suffix 2 and closes page one; number resets to 0 and then 1, so C starts page two
            // with suffix 1.
            if (number >= numberOfFormsPerPage)
            {
                ret.Add(list);
                number = 0;
                list = new List<FieldData>();
                
            } 
            ++number;
        }
        // Keeps an odd last record, such as C above, as a page of its own.
        if (list.Count > 0)
            ret.Add(list);
    }
    return ret;
}
}

}
