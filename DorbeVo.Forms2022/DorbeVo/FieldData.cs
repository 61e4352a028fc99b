using System;
using System.Globalization;

namespace DorbeVo
{
	/// <summary>
	/// One value for one PDF form field. Name is the field's name in the template; a trailing
	/// "#" is replaced by the slot number when the print class lays forms on a page.
	/// </summary>
	public abstract class FieldData
	{
		public string Name { get; set; }

		public FieldData Clone() { return (FieldData)MemberwiseClone(); }

		/// <summary>
		/// The text written into the field.
		/// </summary>
		public abstract string Text { get; }
	}

	public class FieldDataString : FieldData
	{
		public string Value { get; set; }
		public override string Text => Value ?? "";
	}

	public class FieldDataDecimal : FieldData
	{
		public decimal? Value { get; set; }
		public override string Text => Value?.ToString("#,##0.00", CultureInfo.InvariantCulture) ?? "";
	}

	/// <summary>
	/// A check box: "X" when checked, blank otherwise.
	/// </summary>
	public class FieldDataBool : FieldData
	{
		public bool? Value { get; set; }
		public override string Text => Value == true ? "X" : "";
	}

	public class FieldDataInt : FieldData
	{
		public int? Value { get; set; }
		public override string Text => Value?.ToString(CultureInfo.InvariantCulture) ?? "";
	}

	public class FieldDataDate : FieldData
	{
		public DateTime? Value { get; set; }
		public override string Text => Value?.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) ?? "";
	}
}
