using System.Collections.Generic;
using System.IO;
using DorbeVo;
using iTextSharp.text;
using iTextSharp.text.pdf;

namespace LanviLor
{
	/// <summary>
	/// Builds a PDF from a template with AcroForm fields: each ApplyDataToPage appends one filled
	/// copy of the template. The fields are flattened unless preview is set; a draft gets "DRAFT"
	/// across every page.
	/// </summary>
	public class Generate
	{
		private readonly byte[] _template;
		private readonly bool _isDraft;
		private readonly bool _preview;
		private readonly List<byte[]> _pages = new List<byte[]>();

		public Generate(Stream pdfResourceStream, bool isDraft, bool preview)
		{
			using (MemoryStream ms = new MemoryStream())
			{
				pdfResourceStream.CopyTo(ms);
				_template = ms.ToArray();
			}
			_isDraft = isDraft;
			_preview = preview;
		}

		/// <summary>
		/// Fills a copy of the template; a field the template lacks is passed over.
		/// </summary>
		public void ApplyDataToPage(List<FieldData> fields)
		{
			PdfReader reader = new PdfReader(_template);
			using (MemoryStream ms = new MemoryStream())
			{
				PdfStamper stamper = new PdfStamper(reader, ms);
				foreach (FieldData field in fields)
				{
					stamper.AcroFields.SetField(field.Name, field.Text);
				}
				stamper.FormFlattening = !_preview;
				if (_isDraft)
				{
					BaseFont font = BaseFont.CreateFont(BaseFont.HELVETICA_BOLD, BaseFont.WINANSI, false);
					for (int page = 1; page <= reader.NumberOfPages; page++)
					{
						Rectangle size = reader.GetPageSize(page);
						PdfContentByte over = stamper.GetOverContent(page);
						over.BeginText();
						over.SetFontAndSize(font, 72);
						over.SetRgbColorFill(200, 200, 200);
						over.ShowTextAligned(Element.ALIGN_CENTER, "DRAFT", size.Width / 2, size.Height / 2, 0);
						over.EndText();
					}
				}
				stamper.Close();
				_pages.Add(ms.ToArray());
			}
			reader.Close();
		}

		/// <summary>
		/// Writes every page to one PDF.
		/// </summary>
		public void Save(string path)
		{
			using (FileStream output = new FileStream(path, FileMode.Create))
			{
				PdfCopyFields copy = new PdfCopyFields(output);
				foreach (byte[] page in _pages)
				{
					copy.AddDocument(new PdfReader(page));
				}
				copy.Close();
			}
		}

		/// <summary>
		/// Writes each page to a PDF of its own in the temp folder and returns their paths in page
		/// order.
		/// </summary>
		public List<string> SaveToFiles()
		{
			List<string> files = new List<string>();
			foreach (byte[] filled in _pages)
			{
				int pages = new PdfReader(filled).NumberOfPages;
				for (int page = 1; page <= pages; page++)
				{
					PdfReader reader = new PdfReader(filled);
					reader.SelectPages(page.ToString());
					string path = Path.GetTempFileName();
					using (FileStream output = new FileStream(path, FileMode.Create))
					{
						new PdfStamper(reader, output).Close();
					}
					files.Add(path);
				}
			}
			return files;
		}
	}
}
