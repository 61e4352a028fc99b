using System.Collections.Generic;
using System.IO;
using DorbeVo;

namespace LanviLor
{
	/// <summary>
	/// A print layout: fills its PDF template with the records it can print.
	/// </summary>
	public interface IPrint
	{
		Stream PrintToPDF(List<object> forms, PrintParameters parameters);
		void Print(List<object> forms, PrintParameters parameters);
	}
}
