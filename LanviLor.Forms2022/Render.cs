using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;

namespace LanviLor
{
	/// <summary>
	/// Prints PDF pages on the default printer. Each page is rasterised with pdftoppm and drawn
	/// shifted by the pre-printed offset, its size changed by the size offset (hundredths of an
	/// inch), so the text lands in the boxes of pre-printed paper.
	/// </summary>
	public class Render
	{
		private const int Dpi = 150;
		private readonly List<string> _pdfFiles;
		private readonly PointF _offset;
		private readonly SizeF _sizeOffset;

		public Render(List<string> pdfFiles, PointF prePrintedOffset, SizeF prePrintedSizeOffset)
		{
			_pdfFiles = pdfFiles;
			_offset = prePrintedOffset;
			_sizeOffset = prePrintedSizeOffset;
		}

		/// <summary>
		/// Sends all pages as one print job.
		/// </summary>
		public void PrintPdf()
		{
			string folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString());
			Directory.CreateDirectory(folder);
			try
			{
				List<string> images = new List<string>();
				for (int i = 0; i < _pdfFiles.Count; i++)
				{
					string prefix = Path.Combine(folder, i.ToString("D4"));
					Process process = Process.Start(new ProcessStartInfo("pdftoppm", $"-r {Dpi} -png \"{_pdfFiles[i]}\" \"{prefix}\"") { UseShellExecute = false });
					process.WaitForExit();
					if (process.ExitCode != 0)
						throw new InvalidOperationException($"pdftoppm could not read {_pdfFiles[i]}");
					images.AddRange(Directory.GetFiles(folder, Path.GetFileName(prefix) + "-*.png").OrderBy(f => f, StringComparer.Ordinal));
				}

				int next = 0;
				using (PrintDocument document = new PrintDocument())
				{
					document.PrintPage += (sender, e) =>
					{
						using (Image page = Image.FromFile(images[next]))
						{
							e.Graphics.DrawImage(page, _offset.X, _offset.Y,
								page.Width * 100f / Dpi + _sizeOffset.Width, page.Height * 100f / Dpi + _sizeOffset.Height);
						}
						next++;
						e.HasMorePages = next < images.Count;
					};
					if (images.Count > 0)
						document.Print();
				}
			}
			finally
			{
				Directory.Delete(folder, true);
			}
		}
	}
}
