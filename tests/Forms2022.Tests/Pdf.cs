/*
 * Writes a PDF stream to a temp file and reads back its page count and text by running poppler's
 * command-line tools and capturing their output.
 */
using System.Diagnostics;
using System.IO;

namespace Forms2022.Tests
{
	/// <summary>
	/// Reads back what a PDF shows, with poppler's tools.
	/// </summary>
	static class Pdf
	{
		public static string Run(string tool, string arguments)
		{
			Process p = Process.Start(new ProcessStartInfo(tool, arguments) { UseShellExecute = false, RedirectStandardOutput = true });
			// Output is read to the end before waiting, because a tool that filled the pipe would
			// otherwise block and never exit.
			string output = p.StandardOutput.ReadToEnd();
			p.WaitForExit();
			return output;
		}

		public static string Save(Stream pdf)
		{
			string path = Path.GetTempFileName();
			using (FileStream file = File.Create(path)) pdf.CopyTo(file);
			return path;
		}

		public static int Pages(string path)
		{
			foreach (string line in Run("pdfinfo", $"\"{path}\"").Split('\n'))
				if (line.StartsWith("Pages:")) return int.Parse(line.Substring(6).Trim());
			// A file that pdfinfo cannot read prints no Pages line, so it counts as 0 pages.
			return 0;
		}

		public static string Text(string path) => Run("pdftotext", $"-layout \"{path}\" -");

		public static string PageText(string path, int page) => Run("pdftotext", $"-layout -f {page} -l {page} \"{path}\" -");
	}
}
