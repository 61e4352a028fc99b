/*
 * Declares attribute types that only store the values passed to their constructors or setters.
 * They hold no logic, so any effect comes from code that reads them back through reflection.
 * Type-level ones mark a form interface or print class with its form type, year, title, display
 * order or PDF file. Member-level ones tag each column with its names, example text, ordering,
 * uppercase flag, or the payer or recipient member it maps to. None sets AllowMultiple, so each
 * can appear at most once on a given target.
 */
using System;

namespace DorbeVo
{
	/// <summary>
	/// Marks an interface that describes the columns of one form.
	/// </summary>
	[AttributeUsage(AttributeTargets.Interface)]
	public class DataInterface : Attribute
	{
	}

	/// <summary>
	/// The string is kept exactly as given. Nothing here checks it against any list of form types.
	/// </summary>
	[AttributeUsage(AttributeTargets.Class | AttributeTargets.Interface | AttributeTargets.Field)]
	public class FormTypeAttribute : Attribute
	{
		public FormTypeAttribute(string FormType) { this.FormType = FormType; }
		public string FormType { get; }
	}

	[AttributeUsage(AttributeTargets.Class | AttributeTargets.Interface | AttributeTargets.Field)]
	public class FormYearAttribute : Attribute
	{
		/// <summary>
		/// The year is stored as written, with no range check; the 1042-S interface passes 2022.
		/// </summary>
		public FormYearAttribute(int year) { Year = year; }
		public int Year { get; }
	}

	/// <summary>
	/// Names the PDF layout that a print class fills.
	/// </summary>
	[AttributeUsage(AttributeTargets.Class)]
	public class PrintAttribute : Attribute
	{
		public PrintAttribute(string fileName) { FileName = fileName; }
		public string FileName { get; }
	}

	[AttributeUsage(AttributeTargets.Field)]
	public class PrintFormTitleAttribute : Attribute
	{
		public PrintFormTitleAttribute(string title) { Title = title; }
		public string Title { get; }
	}

	[AttributeUsage(AttributeTargets.Interface)]
	public class ImportExportTitleAttribute : Attribute
	{
		public ImportExportTitleAttribute(string title) { Title = title; }
		public string Title { get; }
	}

	[AttributeUsage(AttributeTargets.Interface | AttributeTargets.Property)]
	public class DisplayOrderAttribute : Attribute
	{
		/// <summary>
		/// The parameterless constructor leaves Order at 0. An attribute written without an
		/// argument therefore sorts the same as an explicit DisplayOrder(0).
		/// </summary>
		public DisplayOrderAttribute() { }
		public DisplayOrderAttribute(int order) { Order = order; }
		public int Order { get; set; }
		/// <summary>
		/// Lowercase alias over the same stored value. The named arguments order = 3 and Order = 3
		/// have identical effect.
		/// </summary>
		public int order { get => Order; set => Order = value; }
	}

	[AttributeUsage(AttributeTargets.Property)]
	public class PrintOrderAttribute : Attribute
	{
		public PrintOrderAttribute() { }
		public PrintOrderAttribute(int order) { Order = order; }
		public int Order { get; set; }
		/// <summary>
		/// Same alias as on DisplayOrderAttribute: either name reads and writes the one stored
		/// order.
		/// </summary>
		public int order { get => Order; set => Order = value; }
	}

	[AttributeUsage(AttributeTargets.Property)]
	public class ImportExportColumnNameAttribute : Attribute
	{
		public ImportExportColumnNameAttribute(string ColumnName) { this.ColumnName = ColumnName; }
		public string ColumnName { get; }
	}

	[AttributeUsage(AttributeTargets.Property | AttributeTargets.Field)]
	public class ImportExportExampleDataAttribute : Attribute
	{
		public ImportExportExampleDataAttribute(string ExampleData) { this.ExampleData = ExampleData; }
		public string ExampleData { get; }
	}

	[AttributeUsage(AttributeTargets.Property)]
	public class SbaPrintColumnNameAttribute : Attribute
	{
		public SbaPrintColumnNameAttribute(string columnName) { ColumnName = columnName; }
		public string ColumnName { get; }
	}

	[AttributeUsage(AttributeTargets.Property)]
	public class ForceUppercaseAttribute : Attribute
	{
	}

	/// <summary>
	/// Names the payer member (IFireFormPayer) that a form property stands for.
	/// </summary>
	[AttributeUsage(AttributeTargets.Property)]
	public class IPayerAttribute : Attribute
	{
		/// <summary>
		/// Member is a plain string. Nothing here verifies that the named member exists, so a
		/// misspelling fails silently.
		/// </summary>
		public IPayerAttribute(string member) { Member = member; }
		public string Member { get; }
	}

	/// <summary>
	/// Names the recipient member (IFireFormRecipient) that a form property stands for.
	/// </summary>
	[AttributeUsage(AttributeTargets.Property)]
	public class IRecipientAttribute : Attribute
	{
		public IRecipientAttribute(string member) { Member = member; }
		public string Member { get; }
	}

	/// <summary>
	/// Holds the attributes that some interfaces write as Attributes.X.
	/// </summary>
	public static class NamespaceHelper
	{
		/// <summary>
		/// Each nested class derives from the DorbeVo or DataAnnotations attribute of the same name
		/// and only forwards its constructor. A lookup by the base type also finds these, and the
		/// base AttributeUsage carries over because AttributeUsage is itself inherited. This
		/// PrintOrderAttribute has only the int constructor, so the order must be given.
		/// </summary>
		public static class Attributes
		{
			public class ImportExportTitleAttribute : DorbeVo.ImportExportTitleAttribute { public ImportExportTitleAttribute(string title) : base(title) { } }
			public class ImportExportColumnNameAttribute : DorbeVo.ImportExportColumnNameAttribute { public ImportExportColumnNameAttribute(string ColumnName) : base(ColumnName) { } }
			public class ImportExportExampleDataAttribute : DorbeVo.ImportExportExampleDataAttribute { public ImportExportExampleDataAttribute(string ExampleData) : base(ExampleData) { } }
			public class PrintOrderAttribute : DorbeVo.PrintOrderAttribute { public PrintOrderAttribute(int order) : base(order) { } }
			/// <summary>
			/// Derives from DataAnnotations.RequiredAttribute, so validation through Validator
			/// treats it as the standard required check.
			/// </summary>
			public class RequiredAttribute : System.ComponentModel.DataAnnotations.RequiredAttribute { }
			public class MaxLengthAttribute : System.ComponentModel.DataAnnotations.MaxLengthAttribute { public MaxLengthAttribute(int length) : base(length) { } }
		}
	}
}
