/*
 * Captures one 1099-NEC return, with recipient first and last names, ZIP-named postal code
 * properties, one compensation amount, federal and two-slot state withholding, and nullable flags.
 * String setters apply Truncate, plus ToUpper for state and country, before storing, and the
 * getters repeat those steps. Two read-only properties rebuild the payer and recipient
 * city/state/country/zip lines with a new CityStateZipCountryFormatter on each read. ToFieldData
 * reads all public properties except Id and returns them as typed FieldData entries keyed by
 * property name.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1099-NEC record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1099-NEC")]
	public class _1099_NEC : I_1099_NEC, IId
	{
		/// <summary>
		/// Copies the empty static StateFiling array into a new list, so each call yields an
		/// independent empty list.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Private stores for the string properties. The setters are their only writers, so stored
		/// values already follow each property's length and case rule.
		/// </summary>
		private string _PAYERS_TIN_, _PAYERS_name_1_, _PAYERS_street_address_1_, _PAYERS_street_address_2_, _PAYERS_city_, _PAYERS_state_, _PAYERS_country_, _PAYERS_ZIP_code_, _PAYERS_telephone_no_, _Payer_email_, _RECIPIENTS_TIN_, _RECIPIENTS_first_name_, _RECIPIENTS_last_name_, _RECIPIENTS_street_address_1_, _RECIPIENTS_street_address_2_, _RECIPIENTS_city_, _RECIPIENTS_state_, _RECIPIENTS_country_, _RECIPIENTS_ZIP_, _Recipient_email_, _Recipient_phone_, _StatePayers_state_a1_, _StatePayers_state_no_A_, _StatePayers_state_b1_, _StatePayers_state_no_B_, _Account_number_, _Calendar_year_;

		/// <summary>
		/// Defaults are assigned through the setters, so the two "US" values and the "22" year pass
		/// the same normalisation as later input. All other members start null.
		/// </summary>
		public _1099_NEC()
		{
			PAYERS_country_ = "US";
			RECIPIENTS_country_ = "US";
			Calendar_year_ = "22";
		}

		public long Id { get; set; }
		public string PAYERS_TIN_ { get => _PAYERS_TIN_?.Truncate(11); set => _PAYERS_TIN_ = value?.Truncate(11); }
		/// <summary>
		/// The payer name takes 250 characters here, against 40 in _1099_DIV and _1099_MISC.
		/// </summary>
		public string PAYERS_name_1_ { get => _PAYERS_name_1_?.Truncate(250); set => _PAYERS_name_1_ = value?.Truncate(250); }
		public string PAYERS_street_address_1_ { get => _PAYERS_street_address_1_?.Truncate(250); set => _PAYERS_street_address_1_ = value?.Truncate(250); }
		public string PAYERS_street_address_2_ { get => _PAYERS_street_address_2_?.Truncate(250); set => _PAYERS_street_address_2_ = value?.Truncate(250); }
		public string PAYERS_city_ { get => _PAYERS_city_?.Truncate(60); set => _PAYERS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Truncate runs and then ToUpper, both skipped for null through ?.; assigning "tx" stores
		/// "TX".
		/// </summary>
		public string PAYERS_state_ { get => _PAYERS_state_?.Truncate(25)?.ToUpper(); set => _PAYERS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string PAYERS_country_ { get => _PAYERS_country_?.Truncate(100)?.ToUpper(); set => _PAYERS_country_ = value?.Truncate(100)?.ToUpper(); }
		/// <summary>
		/// The payer postal code is named PAYERS_ZIP_code_ in this class, so its output key is
		/// "PAYERS_ZIP_code_#". It does not share a name or key with PAYERS_postal_code_ in
		/// _1099_DIV and _1099_MISC.
		/// </summary>
		public string PAYERS_ZIP_code_ { get => _PAYERS_ZIP_code_?.Truncate(15); set => _PAYERS_ZIP_code_ = value?.Truncate(15); }
		public string PAYERS_telephone_no_ { get => _PAYERS_telephone_no_?.Truncate(25); set => _PAYERS_telephone_no_ = value?.Truncate(25); }
		public string Payer_email_ { get => _Payer_email_?.Truncate(250); set => _Payer_email_ = value?.Truncate(250); }
		public string RECIPIENTS_TIN_ { get => _RECIPIENTS_TIN_?.Truncate(11); set => _RECIPIENTS_TIN_ = value?.Truncate(11); }
		/// <summary>
		/// The recipient name is split into first and last name properties here, each capped at
		/// 250, instead of the name_1/name_2 pair used by the other classes.
		/// </summary>
		public string RECIPIENTS_first_name_ { get => _RECIPIENTS_first_name_?.Truncate(250); set => _RECIPIENTS_first_name_ = value?.Truncate(250); }
		public string RECIPIENTS_last_name_ { get => _RECIPIENTS_last_name_?.Truncate(250); set => _RECIPIENTS_last_name_ = value?.Truncate(250); }
		public string RECIPIENTS_street_address_1_ { get => _RECIPIENTS_street_address_1_?.Truncate(250); set => _RECIPIENTS_street_address_1_ = value?.Truncate(250); }
		public string RECIPIENTS_street_address_2_ { get => _RECIPIENTS_street_address_2_?.Truncate(250); set => _RECIPIENTS_street_address_2_ = value?.Truncate(250); }
		public string RECIPIENTS_city_ { get => _RECIPIENTS_city_?.Truncate(60); set => _RECIPIENTS_city_ = value?.Truncate(60); }
		public string RECIPIENTS_state_ { get => _RECIPIENTS_state_?.Truncate(25)?.ToUpper(); set => _RECIPIENTS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string RECIPIENTS_country_ { get => _RECIPIENTS_country_?.Truncate(100)?.ToUpper(); set => _RECIPIENTS_country_ = value?.Truncate(100)?.ToUpper(); }
		/// <summary>
		/// RECIPIENTS_ZIP_ supplies the Zip of the recipient address line; its limit of 15 matches
		/// PAYERS_ZIP_code_.
		/// </summary>
		public string RECIPIENTS_ZIP_ { get => _RECIPIENTS_ZIP_?.Truncate(15); set => _RECIPIENTS_ZIP_ = value?.Truncate(15); }
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(250); set => _Recipient_email_ = value?.Truncate(250); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		/// <summary>
		/// The only income amount in this class. It is nullable and unchecked, so null, zero and
		/// negative values reach ToFieldData unchanged.
		/// </summary>
		public decimal? Nonemployee_compensation_ { get; set; }
		/// <summary>
		/// Named without the trailing underscore the other properties carry, so its output key is
		/// "Payer_sales_5000_more#". Like the other flags, it has three states.
		/// </summary>
		public bool? Payer_sales_5000_more { get; set; }
		public decimal? Federal_tax_withheld_ { get; set; }
		/// <summary>
		/// Slot A (State_filing_a_ through State_income_A_) and slot B below hold two independent
		/// sets of state data, and nothing here requires either set to be complete.
		/// </summary>
		public bool? State_filing_a_ { get; set; }
		public decimal? State_tax_withheld_A_ { get; set; }
		/// <summary>
		/// Only upper-cased, never truncated, the same as StatePayers_state_b1_; these are the two
		/// stored strings with no length cap.
		/// </summary>
		public string StatePayers_state_a1_ { get => _StatePayers_state_a1_?.ToUpper(); set => _StatePayers_state_a1_ = value?.ToUpper(); }
		public string StatePayers_state_no_A_ { get => _StatePayers_state_no_A_?.Truncate(20); set => _StatePayers_state_no_A_ = value?.Truncate(20); }
		public decimal? State_income_A_ { get; set; }
		public bool? State_filing_b_ { get; set; }
		public decimal? State_tax_withheld_B_ { get; set; }
		public string StatePayers_state_b1_ { get => _StatePayers_state_b1_?.ToUpper(); set => _StatePayers_state_b1_ = value?.ToUpper(); }
		public string StatePayers_state_no_B_ { get => _StatePayers_state_no_B_?.Truncate(20); set => _StatePayers_state_no_B_ = value?.Truncate(20); }
		public decimal? State_income_B_ { get; set; }
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		public bool? _2nd_TIN_not_ { get; set; }
		public bool? CORRECTED_ { get; set; }
		/// <summary>
		/// Computed per read from the payer city, state, ZIP and country getters, with no setter
		/// and no stored copy.
		/// </summary>
		public string PAYERS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = PAYERS_city_;
				CSZC.State = PAYERS_state_;
				// The formatter's Zip comes from PAYERS_ZIP_code_, the name this class uses for
				// the payer postal code.
				CSZC.Zip = PAYERS_ZIP_code_;
				CSZC.Country = PAYERS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Recipient counterpart of the line above, drawing Zip from RECIPIENTS_ZIP_.
		/// </summary>
		public string RECIPIENTS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = RECIPIENTS_city_;
				CSZC.State = RECIPIENTS_state_;
				CSZC.Zip = RECIPIENTS_ZIP_;
				CSZC.Country = RECIPIENTS_country_;
				return CSZC.Format();
			}
		}
		public string Calendar_year_ { get => _Calendar_year_?.Truncate(2); set => _Calendar_year_ = value?.Truncate(2); }
		public bool? VOID_ { get; set; }

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// A new list per call, owned by the caller.
			List<FieldData> FieldDatas = new List<FieldData>();
			// nameof keys follow property names, so renaming a property changes its key. Values
			// come from the getters and are already normalised.
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_TIN_) + "#", Value = PAYERS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_name_1_) + "#", Value = PAYERS_name_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_street_address_1_) + "#", Value = PAYERS_street_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_street_address_2_) + "#", Value = PAYERS_street_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_city_) + "#", Value = PAYERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_state_) + "#", Value = PAYERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_country_) + "#", Value = PAYERS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_ZIP_code_) + "#", Value = PAYERS_ZIP_code_ });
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
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_ZIP_) + "#", Value = RECIPIENTS_ZIP_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_email_) + "#", Value = Recipient_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_phone_) + "#", Value = Recipient_phone_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Nonemployee_compensation_) + "#", Value = Nonemployee_compensation_ });
			// The key keeps the exact property name, so no underscore precedes the "#" here.
			FieldDatas.Add(new FieldDataBool { Name = nameof(Payer_sales_5000_more) + "#", Value = Payer_sales_5000_more });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Federal_tax_withheld_) + "#", Value = Federal_tax_withheld_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(State_filing_a_) + "#", Value = State_filing_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_tax_withheld_A_) + "#", Value = State_tax_withheld_A_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_a1_) + "#", Value = StatePayers_state_a1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_no_A_) + "#", Value = StatePayers_state_no_A_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_income_A_) + "#", Value = State_income_A_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(State_filing_b_) + "#", Value = State_filing_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_tax_withheld_B_) + "#", Value = State_tax_withheld_B_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_b1_) + "#", Value = StatePayers_state_b1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_no_B_) + "#", Value = StatePayers_state_no_B_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_income_B_) + "#", Value = State_income_B_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Account_number_) + "#", Value = Account_number_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(_2nd_TIN_not_) + "#", Value = _2nd_TIN_not_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			// Each computed address line triggers one Format call while the list is built.
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_city_state_country_zip_) + "#", Value = PAYERS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_city_state_country_zip_) + "#", Value = RECIPIENTS_city_state_country_zip_ });
			// As in _1099_MISC, Calendar_year_ and VOID_ come last.
			FieldDatas.Add(new FieldDataString { Name = nameof(Calendar_year_) + "#", Value = Calendar_year_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			// 41 entries, one for each public property except Id.
			return FieldDatas;
		}

		/// <summary>
		/// Static, readonly and empty; initialised before any call to StateFilingList.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
