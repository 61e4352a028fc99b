/*
 * Holds one 2022 1099-INT record as settable properties and turns it into a flat list of named,
 * typed values for a printable form. The constructor seeds the year and both countries, and text
 * properties pass every value through length limits and, for some, upper-casing. The two combined
 * address lines are built on each read from the city, state, postal code and country getters
 * through CityStateZipCountryFormatter. ToFieldData reads every exported property through its
 * getter, so the list carries the same limited, upper-cased text, with the two combined lines
 * added after their separate parts. StateFilingList hands out a copy of an empty static array.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1099-INT record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1099-INT")]
	public class _1099_INT : I_1099_INT, IId
	{
		/// <summary>
		/// Builds a new list from StateFiling on each call, so callers may add to or clear it
		/// without touching the shared static array; with that array at zero length the result is
		/// always an empty list.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing stores for the string properties; null means not set, and every getter uses the
		/// null-conditional operator, so null stays null instead of being limited or upper-cased.
		/// </summary>
		private string _Calendar_year_, _PAYERS_TIN_, _PAYERS_name_1_, _PAYERS_street_address_1_, _PAYERS_street_address_2_, _PAYERS_city_, _PAYERS_state_, _PAYERS_country_, _PAYERS_postal_code_, _PAYERS_telephone_no_, _Payer_email_, _RECIPIENTS_TIN_, _RECIPIENTS_first_name_, _RECIPIENTS_last_name_, _RECIPIENTS_street_address_1_, _RECIPIENTS_street_address_2_, _RECIPIENTS_city_, _RECIPIENTS_state_, _RECIPIENTS_country_, _RECIPIENTS_postal_code_, _Recipient_phone_, _Recipient_email_, _Payers_RTN_a_, _Foreign_country_USPossession_, _Tax_exempt_credit_CUSIP_, _StatePayers_state_a1_, _State_identification_a_, _StatePayers_state_b1_, _State_identification_b_, _Account_number_;

		/// <summary>
		/// Defaults are assigned through the property setters, so they get the same limiting and
		/// upper-casing as caller input.
		/// </summary>
		public _1099_INT()
		{
			// "22" is two characters, so it fits the Truncate(2) limit on Calendar_year_
			// unchanged.
			Calendar_year_ = "22";
			// Both countries start as "US"; a caller that clears one to null makes that country
			// null for the formatter and for ToFieldData.
			PAYERS_country_ = "US";
			RECIPIENTS_country_ = "US";
		}

		/// <summary>
		/// Id is not part of ToFieldData, so it never reaches the form's field list.
		/// </summary>
		public long Id { get; set; }
		/// <summary>
		/// Each text property applies the same Truncate length in the getter and the setter, so a
		/// value stored before a limit change is still cut to the current limit when read.
		/// </summary>
		public string Calendar_year_ { get => _Calendar_year_?.Truncate(2); set => _Calendar_year_ = value?.Truncate(2); }
		public string PAYERS_TIN_ { get => _PAYERS_TIN_?.Truncate(11); set => _PAYERS_TIN_ = value?.Truncate(11); }
		public string PAYERS_name_1_ { get => _PAYERS_name_1_?.Truncate(250); set => _PAYERS_name_1_ = value?.Truncate(250); }
		public string PAYERS_street_address_1_ { get => _PAYERS_street_address_1_?.Truncate(250); set => _PAYERS_street_address_1_ = value?.Truncate(250); }
		public string PAYERS_street_address_2_ { get => _PAYERS_street_address_2_?.Truncate(250); set => _PAYERS_street_address_2_ = value?.Truncate(250); }
		public string PAYERS_city_ { get => _PAYERS_city_?.Truncate(40); set => _PAYERS_city_ = value?.Truncate(40); }
		/// <summary>
		/// Truncate runs before ToUpper, and ToUpper without a culture argument follows the current
		/// culture's casing rules.
		/// </summary>
		public string PAYERS_state_ { get => _PAYERS_state_?.Truncate(25)?.ToUpper(); set => _PAYERS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string PAYERS_country_ { get => _PAYERS_country_?.Truncate(100)?.ToUpper(); set => _PAYERS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string PAYERS_postal_code_ { get => _PAYERS_postal_code_?.Truncate(15); set => _PAYERS_postal_code_ = value?.Truncate(15); }
		public string PAYERS_telephone_no_ { get => _PAYERS_telephone_no_?.Truncate(25); set => _PAYERS_telephone_no_ = value?.Truncate(25); }
		public string Payer_email_ { get => _Payer_email_?.Truncate(250); set => _Payer_email_ = value?.Truncate(250); }
		public string RECIPIENTS_TIN_ { get => _RECIPIENTS_TIN_?.Truncate(11); set => _RECIPIENTS_TIN_ = value?.Truncate(11); }
		public string RECIPIENTS_first_name_ { get => _RECIPIENTS_first_name_?.Truncate(250); set => _RECIPIENTS_first_name_ = value?.Truncate(250); }
		public string RECIPIENTS_last_name_ { get => _RECIPIENTS_last_name_?.Truncate(250); set => _RECIPIENTS_last_name_ = value?.Truncate(250); }
		public string RECIPIENTS_street_address_1_ { get => _RECIPIENTS_street_address_1_?.Truncate(250); set => _RECIPIENTS_street_address_1_ = value?.Truncate(250); }
		public string RECIPIENTS_street_address_2_ { get => _RECIPIENTS_street_address_2_?.Truncate(250); set => _RECIPIENTS_street_address_2_ = value?.Truncate(250); }
		/// <summary>
		/// The recipient city allows 60 characters while the payer city at PAYERS_city_ allows 40,
		/// so the two combined address lines can differ in length for the same city text.
		/// </summary>
		public string RECIPIENTS_city_ { get => _RECIPIENTS_city_?.Truncate(60); set => _RECIPIENTS_city_ = value?.Truncate(60); }
		public string RECIPIENTS_state_ { get => _RECIPIENTS_state_?.Truncate(25)?.ToUpper(); set => _RECIPIENTS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string RECIPIENTS_country_ { get => _RECIPIENTS_country_?.Truncate(100)?.ToUpper(); set => _RECIPIENTS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string RECIPIENTS_postal_code_ { get => _RECIPIENTS_postal_code_?.Truncate(15); set => _RECIPIENTS_postal_code_ = value?.Truncate(15); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(250); set => _Recipient_email_ = value?.Truncate(250); }
		public string Payers_RTN_a_ { get => _Payers_RTN_a_?.Truncate(30); set => _Payers_RTN_a_ = value?.Truncate(30); }
		/// <summary>
		/// Amounts are stored exactly as given, with no rounding, sign or range check; null means
		/// the box was not filled and is passed on as null.
		/// </summary>
		public decimal? Interest_income_ { get; set; }
		public decimal? Early_withdrawal_penalty_ { get; set; }
		public decimal? Interest_US_Savings_ { get; set; }
		public decimal? Federal_tax_withheld_ { get; set; }
		public decimal? Investment_expenses_ { get; set; }
		public decimal? Foreign_tax_paid_ { get; set; }
		public string Foreign_country_USPossession_ { get => _Foreign_country_USPossession_?.Truncate(40); set => _Foreign_country_USPossession_ = value?.Truncate(40); }
		public decimal? Tax_exempt_interest_ { get; set; }
		public decimal? Bond_interest_ { get; set; }
		public decimal? Market_discount_ { get; set; }
		public decimal? Bond_premium_ { get; set; }
		public decimal? Bond_treasury_obligations_ { get; set; }
		public decimal? Bond_tax_exempt_bond_ { get; set; }
		public string Tax_exempt_credit_CUSIP_ { get => _Tax_exempt_credit_CUSIP_?.Truncate(13); set => _Tax_exempt_credit_CUSIP_ = value?.Truncate(13); }
		/// <summary>
		/// Unlike PAYERS_state_ and RECIPIENTS_state_, the two state-box codes are only upper-cased
		/// and have no Truncate limit, so any length is kept.
		/// </summary>
		public string StatePayers_state_a1_ { get => _StatePayers_state_a1_?.ToUpper(); set => _StatePayers_state_a1_ = value?.ToUpper(); }
		/// <summary>
		/// State identification numbers are limited to 20 characters, matching Account_number_.
		/// </summary>
		public string State_identification_a_ { get => _State_identification_a_?.Truncate(20); set => _State_identification_a_ = value?.Truncate(20); }
		public decimal? State_tax_withheld_a_ { get; set; }
		public string StatePayers_state_b1_ { get => _StatePayers_state_b1_?.ToUpper(); set => _StatePayers_state_b1_ = value?.ToUpper(); }
		public string State_identification_b_ { get => _State_identification_b_?.Truncate(20); set => _State_identification_b_ = value?.Truncate(20); }
		public decimal? State_tax_withheld_b_ { get; set; }
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		/// <summary>
		/// Nullable flags give three states: null for not given, plus true and false, and each is
		/// exported as a FieldDataBool.
		/// </summary>
		public bool? FATCA_filing_requirement_ { get; set; }
		public bool? _2nd_TIN_not_ { get; set; }
		public bool? CORRECTED_ { get; set; }
		public bool? VOID_ { get; set; }
		/// <summary>
		/// Read-only and rebuilt on every access from the current getters, so it always matches the
		/// latest city, state, postal code and country; there is no backing field to keep in step.
		/// </summary>
		public string PAYERS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = PAYERS_city_;
				CSZC.State = PAYERS_state_;
				CSZC.Zip = PAYERS_postal_code_;
				CSZC.Country = PAYERS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Same construction as the payer line, fed from the recipient properties, so any change to
		/// one formatter setup should be mirrored here.
		/// </summary>
		public string RECIPIENTS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = RECIPIENTS_city_;
				CSZC.State = RECIPIENTS_state_;
				CSZC.Zip = RECIPIENTS_postal_code_;
				CSZC.Country = RECIPIENTS_country_;
				return CSZC.Format();
			}
		}

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// Entries are added in a fixed order, so the list position of each field is stable
			// between calls.
			List<FieldData> FieldDatas = new List<FieldData>();
			// nameof ties each field name to the property name at compile time, so renaming a
			// property silently changes the emitted name and breaks its match on the form.
			FieldDatas.Add(new FieldDataString { Name = nameof(Calendar_year_) + "#", Value = Calendar_year_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_TIN_) + "#", Value = PAYERS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_name_1_) + "#", Value = PAYERS_name_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_street_address_1_) + "#", Value = PAYERS_street_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_street_address_2_) + "#", Value = PAYERS_street_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_city_) + "#", Value = PAYERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_state_) + "#", Value = PAYERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_country_) + "#", Value = PAYERS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_postal_code_) + "#", Value = PAYERS_postal_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_telephone_no_) + "#", Value = PAYERS_telephone_no_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Payer_email_) + "#", Value = Payer_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_TIN_) + "#", Value = RECIPIENTS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_first_name_) + "#", Value = RECIPIENTS_first_name_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_last_name_) + "#", Value = RECIPIENTS_last_name_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_street_address_1_) + "#", Value = RECIPIENTS_street_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_street_address_2_) + "#", Value = RECIPIENTS_street_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_city_) + "#", Value = RECIPIENTS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_state_) + "#", Value = RECIPIENTS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_country_) + "#", Value = RECIPIENTS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_postal_code_) + "#", Value = RECIPIENTS_postal_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_phone_) + "#", Value = Recipient_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_email_) + "#", Value = Recipient_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Payers_RTN_a_) + "#", Value = Payers_RTN_a_ });
			// Decimal properties use FieldDataDecimal with the nullable value as is, so an unset
			// amount arrives as null rather than zero.
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Interest_income_) + "#", Value = Interest_income_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Early_withdrawal_penalty_) + "#", Value = Early_withdrawal_penalty_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Interest_US_Savings_) + "#", Value = Interest_US_Savings_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Federal_tax_withheld_) + "#", Value = Federal_tax_withheld_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Investment_expenses_) + "#", Value = Investment_expenses_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Foreign_tax_paid_) + "#", Value = Foreign_tax_paid_ });
			// Foreign_country_USPossession_ is text placed among the amounts, so it uses
			// FieldDataString and its 40-character limit.
			FieldDatas.Add(new FieldDataString { Name = nameof(Foreign_country_USPossession_) + "#", Value = Foreign_country_USPossession_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Tax_exempt_interest_) + "#", Value = Tax_exempt_interest_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Bond_interest_) + "#", Value = Bond_interest_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Market_discount_) + "#", Value = Market_discount_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Bond_premium_) + "#", Value = Bond_premium_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Bond_treasury_obligations_) + "#", Value = Bond_treasury_obligations_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Bond_tax_exempt_bond_) + "#", Value = Bond_tax_exempt_bond_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Tax_exempt_credit_CUSIP_) + "#", Value = Tax_exempt_credit_CUSIP_ });
			// The state-box codes come out upper-cased but untruncated, as their getters define.
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_a1_) + "#", Value = StatePayers_state_a1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(State_identification_a_) + "#", Value = State_identification_a_ });
			// State amounts follow their state code and identification in pairs, a then b.
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_tax_withheld_a_) + "#", Value = State_tax_withheld_a_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_b1_) + "#", Value = StatePayers_state_b1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(State_identification_b_) + "#", Value = State_identification_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_tax_withheld_b_) + "#", Value = State_tax_withheld_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Account_number_) + "#", Value = Account_number_ });
			// The four flags are exported last among stored values, just before the two computed
			// address lines.
			FieldDatas.Add(new FieldDataBool { Name = nameof(FATCA_filing_requirement_) + "#", Value = FATCA_filing_requirement_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(_2nd_TIN_not_) + "#", Value = _2nd_TIN_not_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			// Both the separate address parts and the combined line are sent, so a form may use
			// either; the combined values are computed here at export time.
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_city_state_country_zip_) + "#", Value = PAYERS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_city_state_country_zip_) + "#", Value = RECIPIENTS_city_state_country_zip_ });
			return FieldDatas;
		}

		/// <summary>
		/// A shared zero-length array; readonly stops reassignment, and StateFilingList copies it
		/// so callers never hold the array itself.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
