/*
 * Checks the 1099-R layouts end to end: records go through the example program, PrintToPDF or
 * Print, and the resulting PDF is read back to count pages and find names, amounts, a draft mark
 * and form fields.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Text.RegularExpressions;
using System.Threading;
using DorbeVo;
using iTextSharp.text.pdf;
using LanviLor.Forms2022;
using Xunit;

namespace Forms2022.Tests
{
	public class Print1099RTests
	{
		static List<object> ThreeRecords() => new List<object> { Records.Good("Lovelace"), Records.Good("Turing"), Records.Good("Hopper") };

		/// <summary>
		/// The word is used as a regex pattern, so it must hold no pattern characters; plain names
		/// count each occurrence.
		/// </summary>
		static int Count(string text, string word) => Regex.Matches(text, word).Count;

		[Fact]
		public void ExamplePrintsJsonRecordsTwoToAPage()
		{
			string output = Path.GetTempFileName();
			Assembly example = Assembly.Load("LanviLor.Forms2022.Example");
			// The entry point gets the layout file, the JSON input and the output path as its
			// single string-array argument.
			object code = example.EntryPoint.Invoke(null, new object[] { new[] { "5140_LRA-1099R-2022-OUTPUT.pdf", "records-1099-R.json", output } });

			Assert.Equal(0, code);
			Assert.Equal(2, Pdf.Pages(output));
			string first = Pdf.PageText(output, 1), second = Pdf.PageText(output, 2);
			Assert.Contains("Lovelace", first);
			Assert.Contains("12,500.00", first);
			Assert.Contains("Turing", first);
			Assert.Contains("Hopper", second);
			Assert.Contains("310.05", second);
			// Three records two to a page: Lovelace and Turing share page 1, and Hopper alone
			// fills page 2.
			Assert.DoesNotContain("Lovelace", second);
		}

		[Fact]
		public void SameRecipientKindRepeatsEachRecordOverItsPage()
		{
			PrintParameters parameters = new PrintParameters { FormKind = PrintParameters.FormKindEnum.RECEPIENT };
			string pdf = Pdf.Save(new Print_5140_LRA_1099R_2022_OUTPUT().PrintToPDF(ThreeRecords(), parameters));

			Assert.Equal(3, Pdf.Pages(pdf));
			// Each record gets its own page, so page 2 shows Turing twice and no Lovelace.
			Assert.Equal(2, Count(Pdf.PageText(pdf, 2), "Turing"));
			Assert.Equal(0, Count(Pdf.PageText(pdf, 2), "Lovelace"));
		}

		[Fact]
		public void DraftMarksEveryPageAndPreviewKeepsTheFieldsLive()
		{
			List<object> records = ThreeRecords();
			string draft = Pdf.Save(new Print_5142_LRC_1099R_2022_OUTPUT().PrintToPDF(records, new PrintParameters { IsDraft = true, PrintType = PrintParameters.PrintTypeEnum.Client }));
			string final = Pdf.Save(new Print_5142_LRC_1099R_2022_OUTPUT().PrintToPDF(records, new PrintParameters()));

			Assert.All(new[] { 1, 2 }, page => Assert.Contains("DRAFT", Pdf.PageText(draft, page)));
			Assert.DoesNotContain("DRAFT", Pdf.PageText(final, 1));
			Assert.NotEmpty(new PdfReader(draft).AcroFields.Fields.Keys);
			// The final copy has no form fields left, while the draft copy keeps them.
			Assert.Empty(new PdfReader(final).AcroFields.Fields.Keys);
		}

		[Fact]
		public void NothingPrintableThrows()
		{
			// Assert.Throws matches the exact type, so the plain Exception thrown for an empty
			// selection passes; a string is no form and is filtered out.
			Exception error = Assert.Throws<Exception>(() => new Print_5140_LRA_1099R_2022_OUTPUT().PrintToPDF(new List<object> { "not a form" }, new PrintParameters()));
			Assert.Equal("No printable forms found", error.Message);
		}

		[Fact]
		public void PrintSendsThePagesToThePrinter()
		{
			const string spool = "/var/spool/cups-pdf";
			HashSet<string> before = new HashSet<string>(Directory.GetFiles(spool, "*.pdf", SearchOption.AllDirectories));

			new Print_5140_LRA_1099R_2022_OUTPUT().Print(ThreeRecords(), new PrintParameters { PrePrintedOffset = new System.Drawing.PointF(10, 5) });

			string printed = null;
			// Polls up to 120 times every 250 ms, about 30 seconds, for a new spooled PDF;
			// requiring more than 0 pages skips a file pdfinfo cannot read yet.
			for (int i = 0; i < 120 && printed == null; i++)
			{
				Thread.Sleep(250);
				printed = Directory.GetFiles(spool, "*.pdf", SearchOption.AllDirectories).FirstOrDefault(f => !before.Contains(f) && Pdf.Pages(f) > 0);
			}
			Assert.NotNull(printed);
			Assert.Equal(2, Pdf.Pages(printed));
		}
	}
}
