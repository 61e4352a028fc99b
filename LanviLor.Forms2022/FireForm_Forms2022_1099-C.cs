/*
 * Four printer classes for the 1099-C form of 2022. Each class is marked by attributes with a PDF
 * file name, the form type and the year, and carries its own embedded template resource name and
 * forms-per-page count; apart from those, their code is the same. A call takes a mixed object
 * list, keeps the items implementing I_1099_C and turns each into a list of FieldData.
 * FillFormsData then groups those lists into per-page lists, which are applied in order to a
 * Generate built on the embedded template. PrintToPDF returns the saved result as an in-memory
 * stream, while Print saves page files and passes them to Render. No state is shared between
 * calls, since each call builds its own Generate.
 */
using FireFormData;
using FireFormData.Forms2022;
using DorbeVo;
using DorbeVo.Forms2022;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace LanviLor.Forms2022
{
    // ================---------------- Print_5139_LCC_1099C_2022_OUTPUT below -------------- ================

    [PrintAttribute("5139_LCC-1099C-2022-OUTPUT.pdf")]
    [FormType("1099-C")]
    [FormYear(2022)]
    public class Print_5139_LCC_1099C_2022_OUTPUT : IPrint
    {
        /// <summary>
        /// Name of the manifest resource the template stream is read from. If no resource of this
        /// name is embedded, GetManifestResourceStream returns null and that null is what reaches
        /// Generate.
        /// </summary>
        public const string RESOURCE_NAME = "52ffac05-be5b-4abf-86c4-7b521ca289ee";
        /// <summary>
        /// Number of form slots on one template page. In Individual mode FillFormsData copies each
        /// recipient's fields this many times; otherwise it packs up to this many recipients onto a
        /// page. In both modes, names containing # get the slot number 1 to 3 appended.
        /// </summary>
        public const int FORMS_PER_PAGE = 3;

        /// <summary>
        /// Filters by runtime type, so any object whose class implements I_1099_C is kept in input
        /// order and everything else is dropped without error. A null entry makes GetType throw
        /// NullReferenceException.
        /// </summary>
        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_C);
            return objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_C)q).ToList();
        }

        /// <summary>
        /// Builds the filled document in memory, and the caller owns the returned stream. The steps
        /// depend on each other in this order: extract, convert each form to fields, group into
        /// pages, apply each page, save.
        /// </summary>
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                // Thrown before the template is loaded, so input with no 1099-C items never
                // reaches Generate.
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                // The cast expects the concrete _1099_C class. An I_1099_C implemented by another
                // class leaves form null, and ToFieldData then throws NullReferenceException.
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            // The Individual kind selects one recipient per page, repeated in every slot. Any
            // other kind fills the slots with different recipients.
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            // The last argument is true only for the Editable print type; the draft flag is passed
            // through as given.
            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            // Pages are applied in the order FillFormsData built them, which follows the input
            // order of the forms.
            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // GetTempFileName creates an empty file with a unique name, and Save writes the
            // finished document into it.
            var tempName = Path.GetTempFileName();
            g.Save(tempName);
            
            // The whole file is read into memory so the temp file can be deleted before returning;
            // the returned stream does not depend on that file.
            var stream = new MemoryStream(File.ReadAllBytes(tempName));
            stream.Position = 0;
            File.Delete(tempName);
            return stream;
        }
        
        /// <summary>
        /// Runs the same preparation as PrintToPDF, but the pages go to Render instead of back to
        /// the caller.
        /// </summary>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // SaveToFiles yields the page files, which Render takes together with the pre-printed
            // offset and size offset from the parameters.
            var pageFiles = g.SaveToFiles();
            var render = new Render(pageFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }

        /// <summary>
        /// Turns per-form field lists into per-page field lists. A field whose name contains # is
        /// renamed by appending its slot number, so each slot fills its own template field. Other
        /// fields keep their name and so appear once per slot under the same name.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var ret = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                // Individual mode, e.g. with three slots and a field named Amount#: each recipient
                // gives one page holding Amount#1, Amount#2 and Amount#3, all with the same value.
                foreach (var perPerson in data)
                {
                    var thisPersonOutputData = new List<FieldData>();
                    for (int j = 1; j <= numberOfFormsPerPage; j++)
                    {
                        foreach (var field in perPerson)
                        {
                            // Cloned so that renaming leaves the source list untouched. That list
                            // is read again for each slot, so it must keep the bare # names.
                            var fieldCopy = field.Clone();
                            if (fieldCopy.Name.Contains("#"))
                            {
                                fieldCopy.Name = fieldCopy.Name + j;
                            }
                            thisPersonOutputData.Add(fieldCopy);
                        }
                    }
                    ret.Add(thisPersonOutputData);
                }
            }
            else
            {
                // j is the slot the next form goes into, from 1 to numberOfFormsPerPage; it
                // carries over from form to form.
                var j = 1;
                List<FieldData> thisPersonOutputData = new List<FieldData>();
                foreach (var perPerson in data)
                {
                    foreach (var field in perPerson)
                    {
                        var fieldCopy = field.Clone();
                        if (fieldCopy.Name.Contains("#"))
                        {
                            fieldCopy.Name = fieldCopy.Name + j;
                        }
                        thisPersonOutputData.Add(fieldCopy);
                    }
                    // Trace with three slots and five forms: forms 1 to 3 take slots 1, 2 and 3
                    // and the page is closed. j goes to 0 and then to 1 at the loop end, so forms
                    // 4 and 5 take slots 1 and 2.
                    if (j >= numberOfFormsPerPage)
                    {
                        ret.Add(thisPersonOutputData);
                        j = 0;
                        thisPersonOutputData = new List<FieldData>();
                    }
                    j++;
                }
                // Adds the last, partly filled page, which holds forms 4 and 5 in the trace above.
                // When the form count divides evenly the list is empty here, so no blank page is
                // added.
                if (thisPersonOutputData.Count > 0)
                {
                    ret.Add(thisPersonOutputData);
                }
            }
            return ret;
        }
    }

    // ================---------------- Print_5138_LCB_1099C_Backer_2022_FrVwng below -------------- ================

    [PrintAttribute("5138_LCB-1099C-Backer-2022-FrVwng.pdf")]
    [FormType("1099-C")]
    [FormYear(2022)]
    public class Print_5138_LCB_1099C_Backer_2022_FrVwng : IPrint
    {
        /// <summary>
        /// Second template, with one form per page. Only this resource name, the count below and
        /// the attributes differ from the class above.
        /// </summary>
        public const string RESOURCE_NAME = "784ac801-f162-474a-8fa9-99e6c437f0de";
        /// <summary>
        /// With a single slot, both modes of FillFormsData give one page per form, and every # name
        /// gets the suffix 1.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_C);
            // Same runtime-type filter as in the first class; non-1099-C objects are skipped.
            return objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_C)q).ToList();
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                // Same cast as before: only _1099_C instances give field data here.
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            // The Individual test still selects a branch, but with one slot both branches produce
            // identical pages.
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // Temp file round trip, as in the first class: save, read into memory, delete.
            var tempName = Path.GetTempFileName();
            g.Save(tempName);
            
            var stream = new MemoryStream(File.ReadAllBytes(tempName));
            // A MemoryStream built on a byte array already starts at position 0; the reset keeps
            // the stream ready for reading from the start.
            stream.Position = 0;
            File.Delete(tempName);
            return stream;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // The page files from SaveToFiles go straight to Render, and no stream is returned.
            var pageFiles = g.SaveToFiles();
            var render = new Render(pageFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }

        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var ret = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach (var perPerson in data)
                {
                    var thisPersonOutputData = new List<FieldData>();
                    // Runs once here, so each page is a single copy of one recipient's fields.
                    for (int j = 1; j <= numberOfFormsPerPage; j++)
                    {
                        foreach (var field in perPerson)
                        {
                            var fieldCopy = field.Clone();
                            if (fieldCopy.Name.Contains("#"))
                            {
                                fieldCopy.Name = fieldCopy.Name + j;
                            }
                            thisPersonOutputData.Add(fieldCopy);
                        }
                    }
                    ret.Add(thisPersonOutputData);
                }
            }
            else
            {
                var j = 1;
                List<FieldData> thisPersonOutputData = new List<FieldData>();
                foreach (var perPerson in data)
                {
                    foreach (var field in perPerson)
                    {
                        var fieldCopy = field.Clone();
                        if (fieldCopy.Name.Contains("#"))
                        {
                            fieldCopy.Name = fieldCopy.Name + j;
                        }
                        thisPersonOutputData.Add(fieldCopy);
                    }
                    // With one slot this closes the page after every form, so the trailing check
                    // below never finds leftovers.
                    if (j >= numberOfFormsPerPage)
                    {
                        ret.Add(thisPersonOutputData);
                        j = 0;
                        thisPersonOutputData = new List<FieldData>();
                    }
                    j++;
                }
                if (thisPersonOutputData.Count > 0)
                {
                    ret.Add(thisPersonOutputData);
                }
            }
            return ret;
        }
    }

    // ================---------------- Print_5139_LCC_1099C_2022_FrVwng below -------------- ================

    [PrintAttribute("5139_LCC-1099C-2022-FrVwng.pdf")]
    [FormType("1099-C")]
    [FormYear(2022)]
    public class Print_5139_LCC_1099C_2022_FrVwng : IPrint
    {
        /// <summary>
        /// Third template, also one form per page, loaded from its own resource. Its extraction,
        /// grouping and output steps work as described for the first class.
        /// </summary>
        public const string RESOURCE_NAME = "c8291d08-36b4-475c-9303-a5d30fab592d";
        /// <summary>
        /// One slot per page: forms and pages match one to one in either FormKind.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_C);
            return objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_C)q).ToList();
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            // Grouping yields as many page lists as there are extracted forms.
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            // Construction arguments come from the parameters exactly as in the other classes.
            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // Same save, read and delete sequence as PrintToPDF above, returning a stream
            // positioned at the start.
            var tempName = Path.GetTempFileName();
            g.Save(tempName);
            
            var stream = new MemoryStream(File.ReadAllBytes(tempName));
            stream.Position = 0;
            File.Delete(tempName);
            return stream;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            // Same grouping call as in PrintToPDF, so both outputs have the same page count for
            // the same input.
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            var pageFiles = g.SaveToFiles();
            var render = new Render(pageFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            // Render receives the page files of this template and the offsets for pre-printed
            // stock.
            render.PrintPdf();
        }

        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var ret = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach (var perPerson in data)
                {
                    var thisPersonOutputData = new List<FieldData>();
                    for (int j = 1; j <= numberOfFormsPerPage; j++)
                    {
                        foreach (var field in perPerson)
                        {
                            var fieldCopy = field.Clone();
                            if (fieldCopy.Name.Contains("#"))
                            {
                                // With one slot, j is always 1, so a name such as Amount# becomes
                                // Amount#1.
                                fieldCopy.Name = fieldCopy.Name + j;
                            }
                            thisPersonOutputData.Add(fieldCopy);
                        }
                    }
                    ret.Add(thisPersonOutputData);
                }
            }
            else
            {
                var j = 1;
                List<FieldData> thisPersonOutputData = new List<FieldData>();
                foreach (var perPerson in data)
                {
                    foreach (var field in perPerson)
                    {
                        var fieldCopy = field.Clone();
                        if (fieldCopy.Name.Contains("#"))
                        {
                            // Here j is 1 for every form, since it is reset after each one.
                            fieldCopy.Name = fieldCopy.Name + j;
                        }
                        thisPersonOutputData.Add(fieldCopy);
                    }
                    if (j >= numberOfFormsPerPage)
                    {
                        ret.Add(thisPersonOutputData);
                        j = 0;
                        thisPersonOutputData = new List<FieldData>();
                    }
                    j++;
                }
                if (thisPersonOutputData.Count > 0)
                {
                    ret.Add(thisPersonOutputData);
                }
            }
            return ret;
        }
    }

    // ================---------------- Print_5139_LCC_1099C_Backer_2022_FrVwng below -------------- ================

    [PrintAttribute("5139_LCC-1099C-Backer-2022-FrVwng.pdf")]
    [FormType("1099-C")]
    [FormYear(2022)]
    public class Print_5139_LCC_1099C_Backer_2022_FrVwng : IPrint
    {
        /// <summary>
        /// Fourth template with one form per page, differing from the previous class only in
        /// resource name and attributes.
        /// </summary>
        public const string RESOURCE_NAME = "cd7fcbf7-66e6-465e-8da6-b1a692080a53";
        /// <summary>
        /// Controls both the slot suffixes, always 1 here, and when FillFormsData closes a page.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_C> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_C);
            return objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_C)q).ToList();
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            // Individual and other kinds give the same page lists for this one-slot template.
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            // The stream is read from this assembly's manifest by exact name; any mismatch yields
            // null.
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // The temp file exists only between Save and Delete; the caller receives just the
            // in-memory copy.
            var tempName = Path.GetTempFileName();
            g.Save(tempName);
            
            var stream = new MemoryStream(File.ReadAllBytes(tempName));
            stream.Position = 0;
            File.Delete(tempName);
            return stream;
        }

        public void Print(List<object> forms, PrintParameters parameters)
        {
            var objects = ExtractOperableItems(forms);
            if (objects.Count == 0)  // means there is nothing to work on
            {
                throw new Exception("No printable forms found");
            }

            var fieldsData = new List<List<FieldData>>();
            foreach (var item in objects)
            {
                var form = item as _1099_C;
                var fData = form.ToFieldData();
                fieldsData.Add(fData);
            }
            var formsGroups = FillFormsData(fieldsData, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Individual);

            var currentAssembly = Assembly.GetExecutingAssembly();
            var fileStream = currentAssembly.GetManifestResourceStream(RESOURCE_NAME);

            var g = new Generate(fileStream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Editable);

            foreach (var fdata in formsGroups)
            {
                g.ApplyDataToPage(fdata);
            }
            // As in the other classes, Print ends by rendering the saved pages; errors from
            // Generate or Render reach the caller.
            var pageFiles = g.SaveToFiles();
            var render = new Render(pageFiles, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            render.PrintPdf();
        }

        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var ret = new List<List<FieldData>>();
            if (sameRecipientPerPage)
            {
                foreach (var perPerson in data)
                {
                    var thisPersonOutputData = new List<FieldData>();
                    for (int j = 1; j <= numberOfFormsPerPage; j++)
                    {
                        foreach (var field in perPerson)
                        {
                            var fieldCopy = field.Clone();
                            if (fieldCopy.Name.Contains("#"))
                            {
                                // Appending the slot number is the only change made to a cloned
                                // field; its other members stay as ToFieldData produced them.
                                fieldCopy.Name = fieldCopy.Name + j;
                            }
                            thisPersonOutputData.Add(fieldCopy);
                        }
                    }
                    ret.Add(thisPersonOutputData);
                }
            }
            else
            {
                var j = 1;
                List<FieldData> thisPersonOutputData = new List<FieldData>();
                foreach (var perPerson in data)
                {
                    foreach (var field in perPerson)
                    {
                        var fieldCopy = field.Clone();
                        if (fieldCopy.Name.Contains("#"))
                        {
                            fieldCopy.Name = fieldCopy.Name + j;
                        }
                        thisPersonOutputData.Add(fieldCopy);
                    }
                    if (j >= numberOfFormsPerPage)
                    {
                        // The finished page list is stored, and a fresh list is started so later
                        // forms are not added to it.
                        ret.Add(thisPersonOutputData);
                        j = 0;
                        thisPersonOutputData = new List<FieldData>();
                    }
                    j++;
                }
                if (thisPersonOutputData.Count > 0)
                {
                    // Reached only when at least one field remains after the last full page, which
                    // cannot happen with a single slot unless numberOfFormsPerPage changes.
                    ret.Add(thisPersonOutputData);
                }
            }
            return ret;
        }
    }
}
