/*
 * Starts each case from the known-good record, changes a few fields, and matches the text of
 * Validate().Errors, which holds brace-wrapped "field":"message" pairs, or "{  }" when nothing
 * fails. The tests assert exact message strings, so rewording any validator message breaks them.
 */
using FireFormData.Forms2022;
using Xunit;

namespace Forms2022.Tests
{
	public class Validate1099RTests
	{
		/// <summary>
		/// Runs Validate again on each call, so each assertion reflects the form's fields at that
		/// moment.
		/// </summary>
		static string Errors(_1099_R form) => form.Validate().Errors;

		[Fact]
		public void MissingPayerTinIsReportedAndAGoodRecordPasses()
		{
			_1099_R form = Records.Good();
			Assert.Equal("{  }", Errors(form));
			Assert.True(form.Validate().IsValid);

			form.PAYERS_TIN_ = null;
			// A missing payer TIN also adds an isPayerValid flag and a form-level entry.
			Assert.Equal(@"{ ""PAYERS_TIN_"":""This field is required."", ""isPayerValid"":""false"", ""form"":""This field is required."" }", Errors(form));
			Assert.False(form.Validate().IsValid);
		}

		[Fact]
		public void AmountsMustBePositiveWithTwoDecimalsAndTwelveDigits()
		{
			_1099_R form = Records.Good();
			// -5 is negative and 10.005 has three decimals, and both get the generic amount
			// message.
			form.Federal_income_ = -5m;
			form.Capital_gain_ = 10.005m;
			form.Taxable_amount_ = 12345678901m;
			form.Gross_distribution_ = 12345678901m;
			string errors = Errors(form);
			Assert.Contains(@"""Federal_income_"":""Please enter a valid amount.""", errors);
			Assert.Contains(@"""Capital_gain_"":""Please enter a valid amount.""", errors);
			Assert.Contains(@"""Taxable_amount_"":""You can only enter up to 12 numeric characters in Box 2a.""", errors);
			Assert.DoesNotContain("isPayerValid", errors);
		}

		[Fact]
		public void ZeroGrossDistributionAllowsNoOtherAmount()
		{
			_1099_R form = Records.Good();
			form.Gross_distribution_ = 0m;
			form.Taxable_amount_ = 0m;
			Assert.Equal("{  }", Errors(form));

			// With Box 1 at zero, a nonzero Other_ of 4 is flagged.
			form.Other_ = 4m;
			Assert.Contains(@"""Other_"":""If 0 is entered in Box 1, all other monetary fields must be blank or zero""", Errors(form));
		}

		[Fact]
		public void IraSepSimpleNeedsAPositiveTaxableAmount()
		{
			_1099_R form = Records.Good();
			form.IRA_SEP_Simple_ = true;
			form.Taxable_amount_ = null;
			// Marking the taxable amount as not determined does not excuse an empty Box 2a when
			// IRA/SEP/SIMPLE is checked.
			form.Taxable_amount_notDetermined_ = true;
			Assert.Contains("When Box 7 'IRA/SEP/SIMPLE' is checked, Box 2a must be greater than 0.", Errors(form));

			form.Taxable_amount_ = 100m;
			Assert.Equal("{  }", Errors(form));
		}

		[Fact]
		public void StateAndZipFormatsAreCheckedForUsRecipientsOnly()
		{
			_1099_R form = Records.Good();
			form.PAYERS_state_ = "ca";
			form.RECIPIENTS_state_ = "ZZ";
			form.RECIPIENTS_ZIP_ = "12345 6789";
			string errors = Errors(form);
			Assert.Contains(@"""RECIPIENTS_state_"":""Please enter a valid state code.""", errors);
			Assert.Contains(@"""RECIPIENTS_ZIP_"":""Please enter a valid ZIP code.""", errors);
			Assert.Contains(@"""isRecipientValid"":""false""", errors);
			Assert.DoesNotContain("PAYERS_state_", errors);

			// A non-US recipient country lifts the recipient state and ZIP checks. The lowercase
			// payer "ca" was never flagged, so the record comes back clean.
			form.RECIPIENTS_country_ = "ca";
			Assert.Equal("{  }", Errors(form));
		}

		[Fact]
		public void BlankPayerStateGetsBothStateMessages()
		{
			_1099_R form = Records.Good();
			form.PAYERS_state_ = "";
			// An empty state fails both the format check and the required check, and the two
			// messages are joined with a pipe.
			Assert.Contains(@"""PAYERS_state_"":""Please enter a valid state code.|This field is required.""", Errors(form));
		}

		[Fact]
		public void DistributionCodeAndRothYearRules()
		{
			_1099_R form = Records.Good();
			form.Distribution_codes1_ = "7I";
			form._1styear_desig_RothContrib_ = 22;
			string errors = Errors(form);
			Assert.Contains("A valid distribution code is required in Box 7", errors);
			Assert.Contains("Box 11 must be in YYYY format and between 1900 and 3000.", errors);
			Assert.Contains(@"""Employee_contributions_"":""Box 5 must be completed if a year is entered in Box 11.""", errors);

			// Lowercase "g1" is accepted, and 2015 with Box 5 filled satisfies the Roth year
			// rules.
			form.Distribution_codes1_ = "g1";
			form._1styear_desig_RothContrib_ = 2015;
			form.Employee_contributions_ = 10m;
			Assert.Equal("{  }", Errors(form));
		}
	}
}
