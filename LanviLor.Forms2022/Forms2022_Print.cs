/*
 * Fills 1099-DIV PDF templates embedded in the assembly and either returns the result as an
 * in-memory stream or sends it to the printer. Four classes share one flow and differ only in
 * their attributes, their template resource name and how many forms go on a page. Each entry point
 * filters the input to 1099-DIV items and converts each item to a list of field values.
 * FillFormsData then groups those lists into one list per page, and each page is applied in turn
 * to a Generate built from the template. PrintToPDF saves through a temporary file that it reads
 * back and deletes, while Print saves to files that Render prints.
 */
using DorbeVo;
using DorbeVo.Forms2022;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;

namespace LanviLor.Forms2022
{
    /// <summary>
    /// Tags the class with the form type, year and template file name it handles; the template page
    /// has two form slots.
    /// </summary>
    [FormType("1099-DIV")]
    [FormYear(2022)]
    [Print("5131_LDB-1099DIV-2022_OUTPUT.pdf")]
    public class Print_5131_LDB_1099DIV_2022_OUTPUT : IPrint
    {
        /// <summary>
        /// Name of the embedded manifest resource holding the template; both print paths look it up
        /// in the executing assembly by this name.
        /// </summary>
        public const string RESOURCE_NAME = "350a61f6-b4c9-49e7-9688-0b8e61c54195";
        /// <summary>
        /// Slot count per template page; FillFormsData uses it both to repeat one record across a
        /// page and to group different records onto one page.
        /// </summary>
        public const int FORMS_PER_PAGE = 2;

        /// <summary>
        /// Keeps, in input order, only objects whose runtime type implements I_1099_DIV, and casts
        /// them; other objects are dropped without notice. A null element makes GetType throw, and
        /// an empty result is left to the callers to reject.
        /// </summary>
        public List<I_1099_DIV> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_DIV);
            var list = objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_DIV)q).ToList();
            return list;
        }

        /// <summary>
        /// Builds the filled PDF and returns a new MemoryStream positioned at its start, which the
        /// caller is left to dispose.
        /// </summary>
        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            // Stops before any template is opened, so Generate never sees an empty page list.
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                // Each extracted item must be the concrete FireFormData.Forms2022._1099_DIV type:
                // for any other I_1099_DIV implementation, as yields null and the ToFieldData call
                // then throws NullReferenceException.
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            // The Copy_A64 kind selects the FillFormsData branch that repeats one record across
            // every slot of its own page; any other kind packs consecutive records into the slots.
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            // GetManifestResourceStream returns null when no resource of that name is embedded.
            var stream = assembly.GetManifestResourceStream(Print_5131_LDB_1099DIV_2022_OUTPUT.RESOURCE_NAME);
            // Generate receives the template stream, the draft flag, and whether the print type is
            // Full.
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            // Pages are applied in the order FillFormsData built them, so the output page order
            // follows the input order.
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            // GetTempFileName creates an empty file and returns its path, and Save writes the PDF
            // there so it can be read back as bytes.
            var tempfile = Path.GetTempFileName();
            pdfPrint.Save(tempfile);

            // The whole file is loaded into memory before it is deleted, so the returned stream no
            // longer depends on the temporary file.
            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempfile));
            ms.Position = 0;
            File.Delete(tempfile);
            return ms;
        }
        /// <summary>
        /// Uses the same preparation as PrintToPDF, but sends the pages to the printer instead of
        /// returning them.
        /// </summary>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(Print_5131_LDB_1099DIV_2022_OUTPUT.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            // SaveToFiles returns the names of the files the generator wrote. Render takes them
            // together with the pre-printed position and size offsets, and PrintPdf prints them.
            var filenames = pdfPrint.SaveToFiles();
            var printPdf = new Render(filenames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            printPdf.PrintPdf();
        }

        /// <summary>
        /// Turns one field list per record into one field list per page. A field name containing
        /// '#' gets its slot number appended at the end, so the slots on a page have distinct
        /// names: a name such as Box# becomes Box#1 or Box#2. A name without '#' is copied
        /// unchanged, so with several slots it appears once per slot. An empty input gives an empty
        /// page list.
        /// </summary>
        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var pages = new List<List<FieldData>>();

            // Repeat mode gives each record its own page and clones its fields once for each slot
            // from 1 to numberOfFormsPerPage. With two slots, a record of n fields yields a page
            // of 2n entries.
            if (sameRecipientPerPage)
            {
                foreach (var item in data)
                {
                    var formFields = new List<FieldData>();
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var fd in item)
                        {
                            // The name is changed on the object Clone returns, not on fd, so every
                            // slot is renamed from the same base name.
                            var cloned = fd.Clone();
                            if (cloned.Name.Contains("#")) cloned.Name += i;
                            formFields.Add(cloned);
                        }
                    }

                    pages.Add(formFields);
                }
            }
            else
            {
                // In pack mode, i is the slot the next record fills, starting at 1.
                int i = 1;
                List<FieldData> formFields = new List<FieldData>();
                foreach (var item in data)
                {
                    foreach (var fd in item)
                    {
                        var cloned = fd.Clone();
                        if (cloned.Name.Contains("#")) cloned.Name += i;
                        formFields.Add(cloned);
                    }
                    // Filling the last slot closes the page; i is set to 0 so that the increment
                    // below starts the next record at slot 1. With two slots and three records,
                    // record 1 takes slot 1, record 2 takes slot 2 and closes page one, and record
                    // 3 takes slot 1 of a new page.
                    if (i >= numberOfFormsPerPage)
                    {
                        pages.Add(formFields);
                        i = 0;
                        formFields = new List<FieldData>();
                    }
                    i++;
                }

                // A partly filled last page, such as the single record left over in that trace, is
                // still emitted, and its unused slots get no fields.
                if (formFields.Count > 0) pages.Add(formFields);
            }

            return pages;
        }
    }

    /// <summary>
    /// Follows the same flow as the first class, but with its own template and a single form per
    /// page.
    /// </summary>
    [FormType("1099-DIV")]
    [FormYear(2022)]
    [Print("L1099DIV-Copy2-FrVwng-2022.pdf")]
    public class PrintL1099DIV_Copy2_FrVwng_2022 : IPrint
    {
        public const string RESOURCE_NAME = "9f102f10-c9c7-407c-a2ab-4f7d31f615c9";
        /// <summary>
        /// With one slot, both FillFormsData branches produce one page per record with '#' names
        /// ending in 1, so the Copy_A64 choice does not change the layout for this template.
        /// </summary>
        public const int FORMS_PER_PAGE = 1;

        public List<I_1099_DIV> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_DIV);
            var list = objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_DIV)q).ToList();
            return list;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                // Has the same concrete-type requirement as the other classes: a different
                // I_1099_DIV implementation makes the next call throw.
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            // Looks up this class's own resource name, so a wrong constant would fill another
            // class's template.
            var stream = assembly.GetManifestResourceStream(PrintL1099DIV_Copy2_FrVwng_2022.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            // Writes to a temporary file that is read back and deleted, as in PrintToPDF of the
            // first class.
            var tempfile = Path.GetTempFileName();
            pdfPrint.Save(tempfile);

            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempfile));
            ms.Position = 0;
            File.Delete(tempfile);
            return ms;
        }
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(PrintL1099DIV_Copy2_FrVwng_2022.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            var filenames = pdfPrint.SaveToFiles();
            // The pre-printed offsets come straight from the caller's parameters and are not
            // changed here.
            var printPdf = new Render(filenames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            printPdf.PrintPdf();
        }

        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var pages = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var item in data)
                {
                    var formFields = new List<FieldData>();
                    // With numberOfFormsPerPage at 1, this loop runs once and only suffix 1 is
                    // appended.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var fd in item)
                        {
                            var cloned = fd.Clone();
                            if (cloned.Name.Contains("#")) cloned.Name += i;
                            formFields.Add(cloned);
                        }
                    }

                    pages.Add(formFields);
                }
            }
            else
            {
                int i = 1;
                List<FieldData> formFields = new List<FieldData>();
                foreach (var item in data)
                {
                    foreach (var fd in item)
                    {
                        var cloned = fd.Clone();
                        if (cloned.Name.Contains("#")) cloned.Name += i;
                        formFields.Add(cloned);
                    }
                    // With one slot this test is true after every record, so each record closes
                    // its own page and i returns to 1.
                    if (i >= numberOfFormsPerPage)
                    {
                        pages.Add(formFields);
                        i = 0;
                        formFields = new List<FieldData>();
                    }
                    i++;
                }

                // With one slot, formFields is always empty by this point, so no trailing page is
                // added.
                if (formFields.Count > 0) pages.Add(formFields);
            }

            return pages;
        }
    }

    /// <summary>
    /// Has the same two-slot flow as the first class, differing only in its attributes and embedded
    /// template.
    /// </summary>
    [FormType("1099-DIV")]
    [FormYear(2022)]
    [Print("5132_LDC-1099DIV-2022_OUTPUT.pdf")]
    public class Print_5132_LDC_1099DIV_2022_OUTPUT : IPrint
    {
        /// <summary>
        /// Resource name for this class's template, used by both PrintToPDF and Print.
        /// </summary>
        public const string RESOURCE_NAME = "245c0181-a5e8-4a2c-b131-f2992e76048d";
        public const int FORMS_PER_PAGE = 2;

        public List<I_1099_DIV> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_DIV);
            var list = objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_DIV)q).ToList();
            return list;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            // Copy_A64 repeats each record across both slots of its page; other kinds pair
            // consecutive records.
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(Print_5132_LDC_1099DIV_2022_OUTPUT.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            // The PDF is written to a temporary file, read into memory and deleted, in the same
            // order as the other classes.
            var tempfile = Path.GetTempFileName();
            pdfPrint.Save(tempfile);

            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempfile));
            ms.Position = 0;
            File.Delete(tempfile);
            return ms;
        }
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(Print_5132_LDC_1099DIV_2022_OUTPUT.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            var filenames = pdfPrint.SaveToFiles();
            var printPdf = new Render(filenames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            printPdf.PrintPdf();
        }

        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var pages = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var item in data)
                {
                    var formFields = new List<FieldData>();
                    // Clones the record's fields once for slot 1 and again for slot 2, appending
                    // the slot number to each '#' name.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var fd in item)
                        {
                            var cloned = fd.Clone();
                            if (cloned.Name.Contains("#")) cloned.Name += i;
                            formFields.Add(cloned);
                        }
                    }

                    pages.Add(formFields);
                }
            }
            else
            {
                int i = 1;
                List<FieldData> formFields = new List<FieldData>();
                foreach (var item in data)
                {
                    foreach (var fd in item)
                    {
                        var cloned = fd.Clone();
                        if (cloned.Name.Contains("#")) cloned.Name += i;
                        formFields.Add(cloned);
                    }
                    // With four records and two slots, records 1 and 2 fill page one and records 3
                    // and 4 fill page two, both closed here.
                    if (i >= numberOfFormsPerPage)
                    {
                        pages.Add(formFields);
                        i = 0;
                        formFields = new List<FieldData>();
                    }
                    i++;
                }

                // With an even record count, the last page was already closed in the loop and
                // formFields is empty, so nothing extra is added.
                if (formFields.Count > 0) pages.Add(formFields);
            }

            return pages;
        }
    }

    /// <summary>
    /// Is a further two-slot variant with the same flow, bound to its own template resource.
    /// </summary>
    [FormType("1099-DIV")]
    [FormYear(2022)]
    [Print("5132_LDC-1099DIV-2022_CopyC_Copy1_Copy2.pdf")]
    public class Print_5132_LDC_1099DIV_2022_CopyC_Copy1_Copy2 : IPrint
    {
        /// <summary>
        /// Resource name looked up in the executing assembly for this template.
        /// </summary>
        public const string RESOURCE_NAME = "1617f1d7-2675-43ef-aca1-a457ca3837e3";
        public const int FORMS_PER_PAGE = 2;

        public List<I_1099_DIV> ExtractOperableItems(List<object> objects)
        {
            var formType = typeof(I_1099_DIV);
            var list = objects.Where(q => formType.IsAssignableFrom(q.GetType())).Select(q => (I_1099_DIV)q).ToList();
            return list;
        }

        public Stream PrintToPDF(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            // The per-page layout depends only on FormKind; IsDraft and PrintType go to Generate
            // instead.
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(Print_5132_LDC_1099DIV_2022_CopyC_Copy1_Copy2.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            var tempfile = Path.GetTempFileName();
            pdfPrint.Save(tempfile);

            MemoryStream ms = new MemoryStream(File.ReadAllBytes(tempfile));
            ms.Position = 0;
            File.Delete(tempfile);
            return ms;
        }
        /// <summary>
        /// Prints the same pages that PrintToPDF would return for the same input and parameters.
        /// </summary>
        public void Print(List<object> forms, PrintParameters parameters)
        {
            var operableItems = ExtractOperableItems(forms);
            if (operableItems.Count == 0)
            {
                throw new Exception("No printable forms found");
            }
            var fieldsToPrint = new List<List<FieldData>>();
            foreach (var item in operableItems)
            {
                var data = item as FireFormData.Forms2022._1099_DIV;
                fieldsToPrint.Add(data.ToFieldData());
            }
            var fieldsWithData = FillFormsData(fieldsToPrint, FORMS_PER_PAGE, parameters.FormKind == PrintParameters.FormKindEnum.Copy_A64);

            var assembly = Assembly.GetExecutingAssembly();
            var stream = assembly.GetManifestResourceStream(Print_5132_LDC_1099DIV_2022_CopyC_Copy1_Copy2.RESOURCE_NAME);
            var pdfPrint = new Generate(stream, parameters.IsDraft, parameters.PrintType == PrintParameters.PrintTypeEnum.Full);
            foreach (var item in fieldsWithData)
            {
                pdfPrint.ApplyDataToPage(item);
            }
            var filenames = pdfPrint.SaveToFiles();
            var printPdf = new Render(filenames, parameters.PrePrintedOffset, parameters.PrePrintedSizeOffset);
            printPdf.PrintPdf();
        }

        private List<List<FieldData>> FillFormsData(List<List<FieldData>> data, int numberOfFormsPerPage, bool sameRecipientPerPage)
        {
            var pages = new List<List<FieldData>>();

            if (sameRecipientPerPage)
            {
                foreach (var item in data)
                {
                    var formFields = new List<FieldData>();
                    // Each pass adds one slot's copy of every field, so the page holds the record
                    // twice.
                    for (int i = 1; i <= numberOfFormsPerPage; i++)
                    {
                        foreach (var fd in item)
                        {
                            var cloned = fd.Clone();
                            if (cloned.Name.Contains("#")) cloned.Name += i;
                            formFields.Add(cloned);
                        }
                    }

                    pages.Add(formFields);
                }
            }
            else
            {
                int i = 1;
                List<FieldData> formFields = new List<FieldData>();
                foreach (var item in data)
                {
                    foreach (var fd in item)
                    {
                        var cloned = fd.Clone();
                        if (cloned.Name.Contains("#")) cloned.Name += i;
                        formFields.Add(cloned);
                    }
                    // Closes the page once both slots are filled and restarts numbering at slot 1
                    // for the next record.
                    if (i >= numberOfFormsPerPage)
                    {
                        pages.Add(formFields);
                        i = 0;
                        formFields = new List<FieldData>();
                    }
                    i++;
                }

                // Adds an odd final record as a page with only slot 1 filled.
                if (formFields.Count > 0) pages.Add(formFields);
            }

            return pages;
        }
    }
}
