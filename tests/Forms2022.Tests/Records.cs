/*
 * Builds a fully populated 1099-R that the validator accepts. Each test then changes one or a few
 * fields on it to trigger specific errors.
 */
using FireFormData.Forms2022;

namespace Forms2022.Tests
{
	/// <summary>
	/// Every call returns a new instance, so changes made in one test never reach another.
	/// </summary>
	static class Records
	{
		/// <summary>
		/// A 1099-R that passes every rule.
		/// </summary>
		public static _1099_R Good(string lastName = "Lovelace") => new _1099_R
		{
			PAYERS_TIN_ = "12-3456789", PAYERS_name_1_ = "Northwind Pension Plan", PAYERS_street_address_1_ = "100 Main St",
			PAYERS_city_ = "Springfield", PAYERS_state_ = "IL", PAYERS_postal_code_ = "62701",
			RECIPIENTS_TIN_ = "111-22-3333", RECIPIENTS_first_name_ = "Ada", RECIPIENTS_last_name_ = lastName,
			RECIPIENTS_street_address_1_ = "1 Elm St", RECIPIENTS_city_ = "Peoria", RECIPIENTS_state_ = "IL", RECIPIENTS_ZIP_ = "61602",
			Gross_distribution_ = 12500m, Taxable_amount_ = 12500m, Distribution_codes1_ = "7",
		};
	}
}
