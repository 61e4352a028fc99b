/*
 * Prints three reflected records through every layout of each form type and checks the page count
 * and the text shown. Records finds the form interface from ExtractOperableItems, then the one
 * class implementing it, and fills that class's name and amount properties.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using DorbeVo;
using LanviLor;
using Xunit;

namespace Forms2022.Tests
{
	public class PrintFormTypesTests
	{
		static readonly Assembly Library = typeof(IPrint).Assembly;

		/// <summary>
		/// Three records of the layout's form, each with a name and an amount.
		/// </summary>
		static List<object> Records(Type layout, string nameField, string amountField)
		{
			// The element type of the List returned by ExtractOperableItems is the form interface,
			// for example IW_2 for a W-2 layout.
			Type form = layout.GetMethod("ExtractOperableItems").ReturnType.GetGenericArguments()[0];
			// Single throws unless exactly one class in the library implements that interface.
			Type data = Library.GetTypes().Single(t => t.IsClass && form.IsAssignableFrom(t));
			return new[] { ("Lovelace", 1234.5m), ("Turing", 99m), ("Hopper", 7m) }.Select(r =>
			{
				object record = Activator.CreateInstance(data);
				data.GetProperty(nameField).SetValue(record, r.Item1);
				// A boxed decimal? that holds a value is a plain boxed decimal, so this works for
				// both decimal and decimal? properties.
				data.GetProperty(amountField).SetValue(record, (decimal?)r.Item2);
				return record;
			}).ToList();
		}

		[Theory]
		[InlineData("1099-MISC", "RECIPIENTS_name_1_", "Rents_")]
		[InlineData("1099-S", "TRANSFERORS_Name1_", "Gross_proceeds_")]
		[InlineData("1098", "BORROWERS_name1_", "Mortgage_interest_")]
		[InlineData("W-2", "Employees_last_name_", "Wages_tips_other_")]
		[InlineData("1098-T", "STUDENTS_Name1_", "Payments_received_")]
		[InlineData("1099-NEC", "RECIPIENTS_last_name_", "Nonemployee_compensation_")]
		[InlineData("1099-R", "RECIPIENTS_last_name_", "Gross_distribution_")]
		[InlineData("1099-DIV", "RECIPIENTS_name_1_", "Total_ordinary_dividends_")]
		[InlineData("1099-C", "DEBTORS_Name1_", "Amount_debt_discharged_")]
		[InlineData("1099-B", "RECIPIENTS_name1_", "Proceeds_")]
		[InlineData("1099-INT", "RECIPIENTS_last_name_", "Interest_income_")]
		public void EveryLayoutOfAFormPutsItsRecordsInTheSlots(string formType, string nameField, string amountField)
		{
			Type[] layouts = Library.GetTypes().Where(t => typeof(IPrint).IsAssignableFrom(t) && t.GetCustomAttribute<FormTypeAttribute>()?.FormType == formType).ToArray();
			Assert.NotEmpty(layouts);
			foreach (Type layout in layouts)
			{
				int perPage = (int)layout.GetField("FORMS_PER_PAGE").GetValue(null);
				IPrint printer = (IPrint)Activator.CreateInstance(layout);
				// The page check below expects 3 / perPage pages, rounded up: 4 slots give (3+3)/4
				// = 1 page, 2 give (3+1)/2 = 2, and fewer than 2 slots give 3.
				string pdf = Pdf.Save(printer.PrintToPDF(Records(layout, nameField, amountField), new PrintParameters()));

				// With 0 slots each record still takes a page of its own; only a backer shows no data.
				Assert.True((perPage < 2 ? 3 : (3 + perPage - 1) / perPage) == Pdf.Pages(pdf), layout.Name);
				// Text is checked unless the layout is a backer with no slots; the amount must
				// show a thousands separator and two decimals.
				if (!layout.Name.Contains("Backer") || perPage > 0)
				{
					string first = Pdf.PageText(pdf, 1);
					Assert.True(first.Contains("Lovelace") && first.Contains("1,234.50"), layout.Name);
					Assert.Contains("Hopper", Pdf.Text(pdf));
				}
			}
		}

		[Theory]
		[InlineData("5205_L4UP-W2-2022.pdf", PrintParameters.FormKindEnum.SameRecipientPerPage)]
		[InlineData("5208_L87B-W2-2022.pdf", PrintParameters.FormKindEnum.Original)]
		public void AW2LayoutFillsItsPageForTheKindThatRepeatsOneRecord(string fileName, PrintParameters.FormKindEnum kind)
		{
			// Each layout is picked by the file name in its Print attribute; Single fails if none
			// or several carry it.
			Type layout = Library.GetTypes().Single(t => t.GetCustomAttribute<PrintAttribute>()?.FileName == fileName);
			IPrint printer = (IPrint)Activator.CreateInstance(layout);
			string pdf = Pdf.Save(printer.PrintToPDF(Records(layout, "Employees_last_name_", "Wages_tips_other_"), new PrintParameters { FormKind = kind }));

			// Each kind is expected to give one page per record, with Lovelace on page 1 and
			// Hopper on page 3.
			Assert.Equal(3, Pdf.Pages(pdf));
			Assert.Contains("Lovelace", Pdf.PageText(pdf, 1));
			Assert.Contains("Hopper", Pdf.PageText(pdf, 3));
		}
	}
}
