using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using DorbeVo;
using LanviLor;
using Newtonsoft.Json;

// Prints the records of a JSON file with the print layout named by its [Print] value:
//   LanviLor.Forms2022.Example.exe LAYOUT.pdf RECORDS.json OUTPUT.pdf [--kind K] [--type T] [--draft]
//   LanviLor.Forms2022.Example.exe LAYOUT.pdf RECORDS.json --print [--kind K] [--type T] [--draft]
class Program
{
	static int Main(string[] args)
	{
		if (args.Length < 3)
		{
			Console.Error.WriteLine("usage: LAYOUT.pdf RECORDS.json (OUTPUT.pdf | --print) [--kind FormKind] [--type PrintType] [--draft]");
			return 2;
		}
		Assembly library = typeof(IPrint).Assembly;
		Type printClass = library.GetTypes().FirstOrDefault(t => t.GetCustomAttribute<PrintAttribute>()?.FileName == args[0]);
		if (printClass == null)
		{
			Console.Error.WriteLine($"No print layout {args[0]}");
			return 1;
		}
		// The layout prints records of the interface its ExtractOperableItems returns; the data
		// class is the one that implements it.
		Type formInterface = printClass.GetMethod("ExtractOperableItems").ReturnType.GetGenericArguments()[0];
		Type dataClass = library.GetTypes().First(t => t.IsClass && formInterface.IsAssignableFrom(t));
		IList records = (IList)JsonConvert.DeserializeObject(File.ReadAllText(args[1]), typeof(List<>).MakeGenericType(dataClass));

		PrintParameters parameters = new PrintParameters { IsDraft = args.Contains("--draft") };
		int kind = Array.IndexOf(args, "--kind"), type = Array.IndexOf(args, "--type");
		if (kind > 0) parameters.FormKind = (PrintParameters.FormKindEnum)Enum.Parse(typeof(PrintParameters.FormKindEnum), args[kind + 1]);
		if (type > 0) parameters.PrintType = (PrintParameters.PrintTypeEnum)Enum.Parse(typeof(PrintParameters.PrintTypeEnum), args[type + 1]);

		IPrint layout = (IPrint)Activator.CreateInstance(printClass);
		if (args[2] == "--print")
		{
			layout.Print(records.Cast<object>().ToList(), parameters);
			Console.WriteLine($"Sent {records.Count} record(s) to the printer");
			return 0;
		}
		using (Stream pdf = layout.PrintToPDF(records.Cast<object>().ToList(), parameters))
		using (FileStream output = File.Create(args[2]))
		{
			pdf.CopyTo(output);
		}
		Console.WriteLine($"Wrote {records.Count} record(s) to {args[2]}");
		return 0;
	}
}
