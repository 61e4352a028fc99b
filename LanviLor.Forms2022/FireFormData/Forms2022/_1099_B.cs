/*
 * Holds one 1099-B record, covering payer, recipient, transaction, contract and state-withholding
 * fields, and flattens it into FieldData entries keyed by property name. Each string setter passes
 * its value through Truncate with a per-field limit. Only a few fields are also upper-cased, and
 * the casing is set property by property rather than by role. The constructor defaults both
 * country fields to "US" through their setters. ToFieldData then reads every property through its
 * getter and adds the two computed city/state/ZIP/country lines at the end. StateFilingList copies
 * a static array that is empty here.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1099-B record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1099-B")]
	public class _1099_B : I_1099_B, IId
	{
		/// <summary>
		/// Returns a new list copied from StateFiling, so changes a caller makes to it never reach
		/// the shared array. The list is always empty because StateFiling has length zero.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing fields for the string properties. In this class they are assigned only inside
		/// the setters below, so each holds null or a value already passed through Truncate.
		/// </summary>
		private string _PAYERS_TIN_, _PAYERS_name1_, _PAYERS_street_address1_, _PAYERS_street_address2_, _PAYERS_city_, _PAYERS_state_, _PAYERS_country_, _PAYERS_postal_code_, _PAYERS_telephone_number_, _LENDERS_email_, _RECIPIENTS_TIN_, _RECIPIENTS_name1_, _RECIPIENTS_name2_, _RECIPIENTS_address1_, _RECIPIENTS_address2_, _RECIPIENTS_city_, _RECIPIENTS_state_, _RECIPIENTS_country_, _RECIPIENTS_ZIP_, _Recipient_phone_, _Recipient_email_, _Applicable_checkbox_, _Description_property_, _State_name1_, _State_identification_a_, _State_name2_, _State_identification_b_, _Account_number_, _CUSIP_number_;

		/// <summary>
		/// Both defaults go through the property setters, so they pass through Truncate.
		/// PAYERS_country_ and RECIPIENTS_country_ have no ToUpper here, so a lower-case country
		/// set later keeps its case. Object initializer values are assigned after this body and
		/// replace the defaults.
		/// </summary>
		public _1099_B()
		{
			PAYERS_country_ = "US";
			RECIPIENTS_country_ = "US";
		}

		public long Id { get; set; }
		/// <summary>
		/// A null value is kept as null, because ?. skips Truncate on both paths. A non-null value
		/// is passed through Truncate(11) when it is stored and again when it is read.
		/// </summary>
		public string PAYERS_TIN_ { get => _PAYERS_TIN_?.Truncate(11); set => _PAYERS_TIN_ = value?.Truncate(11); }
		public string PAYERS_name1_ { get => _PAYERS_name1_?.Truncate(250); set => _PAYERS_name1_ = value?.Truncate(250); }
		public string PAYERS_street_address1_ { get => _PAYERS_street_address1_?.Truncate(250); set => _PAYERS_street_address1_ = value?.Truncate(250); }
		public string PAYERS_street_address2_ { get => _PAYERS_street_address2_?.Truncate(250); set => _PAYERS_street_address2_ = value?.Truncate(250); }
		public string PAYERS_city_ { get => _PAYERS_city_?.Truncate(60); set => _PAYERS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Of the payer and recipient address fields, this is the only one that is upper-cased, and
		/// Truncate runs before ToUpper on both paths. A value set as "ny" reads back as "NY",
		/// while RECIPIENTS_state_ keeps the case it was given.
		/// </summary>
		public string PAYERS_state_ { get => _PAYERS_state_?.Truncate(25)?.ToUpper(); set => _PAYERS_state_ = value?.Truncate(25)?.ToUpper(); }
		/// <summary>
		/// There is no ToUpper here, unlike PAYERS_state_ just above. The country value is only
		/// passed through Truncate(100), so "us" stays "us".
		/// </summary>
		public string PAYERS_country_ { get => _PAYERS_country_?.Truncate(100); set => _PAYERS_country_ = value?.Truncate(100); }
		public string PAYERS_postal_code_ { get => _PAYERS_postal_code_?.Truncate(15); set => _PAYERS_postal_code_ = value?.Truncate(15); }
		public string PAYERS_telephone_number_ { get => _PAYERS_telephone_number_?.Truncate(25); set => _PAYERS_telephone_number_ = value?.Truncate(25); }
		public string LENDERS_email_ { get => _LENDERS_email_?.Truncate(250); set => _LENDERS_email_ = value?.Truncate(250); }
		public string RECIPIENTS_TIN_ { get => _RECIPIENTS_TIN_?.Truncate(11); set => _RECIPIENTS_TIN_ = value?.Truncate(11); }
		public string RECIPIENTS_name1_ { get => _RECIPIENTS_name1_?.Truncate(250); set => _RECIPIENTS_name1_ = value?.Truncate(250); }
		public string RECIPIENTS_name2_ { get => _RECIPIENTS_name2_?.Truncate(250); set => _RECIPIENTS_name2_ = value?.Truncate(250); }
		public string RECIPIENTS_address1_ { get => _RECIPIENTS_address1_?.Truncate(250); set => _RECIPIENTS_address1_ = value?.Truncate(250); }
		public string RECIPIENTS_address2_ { get => _RECIPIENTS_address2_?.Truncate(250); set => _RECIPIENTS_address2_ = value?.Truncate(250); }
		public string RECIPIENTS_city_ { get => _RECIPIENTS_city_?.Truncate(60); set => _RECIPIENTS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Only truncated. This field keeps its input casing, so the recipient line built below can
		/// differ in case from the payer line for the same input.
		/// </summary>
		public string RECIPIENTS_state_ { get => _RECIPIENTS_state_?.Truncate(25); set => _RECIPIENTS_state_ = value?.Truncate(25); }
		public string RECIPIENTS_country_ { get => _RECIPIENTS_country_?.Truncate(100); set => _RECIPIENTS_country_ = value?.Truncate(100); }
		public string RECIPIENTS_ZIP_ { get => _RECIPIENTS_ZIP_?.Truncate(15); set => _RECIPIENTS_ZIP_ = value?.Truncate(15); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(250); set => _Recipient_email_ = value?.Truncate(250); }
		/// <summary>
		/// Capped at 2 by Truncate and then upper-cased on both paths. For example, "ab" is stored
		/// and read as "AB".
		/// </summary>
		public string Applicable_checkbox_ { get => _Applicable_checkbox_?.Truncate(2)?.ToUpper(); set => _Applicable_checkbox_ = value?.Truncate(2)?.ToUpper(); }
		/// <summary>
		/// Capped at 39 by Truncate, which is tighter than the 250 used by the name and address
		/// fields.
		/// </summary>
		public string Description_property_ { get => _Description_property_?.Truncate(39); set => _Description_property_ = value?.Truncate(39); }
		/// <summary>
		/// Dates are kept as DateTime? with no truncation or normalization, and null means the date
		/// was not set. ToFieldData sends them as FieldDataDate.
		/// </summary>
		public DateTime? Date_acquired_ { get; set; }
		public DateTime? Date_sold_ { get; set; }
		/// <summary>
		/// The decimal? amounts have no limits or checks here. A null is passed on as null, and a
		/// value is not rounded by this class.
		/// </summary>
		public decimal? Proceeds_ { get; set; }
		public decimal? Cost_other_basis_ { get; set; }
		public decimal? Accrued_market_discount_ { get; set; }
		public decimal? Wash_loss_disallowed_ { get; set; }
		/// <summary>
		/// The nullable checkbox flags are independent properties. Nothing in this class stops two
		/// of them, such as short-term and long-term, from being true at the same time.
		/// </summary>
		public bool? Short_term_gain_or_loss_ { get; set; }
		public bool? Long_term_gain_or_loss_ { get; set; }
		public bool? Ordinary_ { get; set; }
		public bool? Collectibles_ { get; set; }
		public bool? QOF_ { get; set; }
		public decimal? Federal_tax_withheld_ { get; set; }
		public bool? noncovered_security_ { get; set; }
		public bool? Gross_proceeds_ { get; set; }
		public bool? Net_proceeds_ { get; set; }
		public bool? loss_not_allowed_1d_ { get; set; }
		public decimal? Profit_loss_closed_contracts_ { get; set; }
		public decimal? loss_open_contracts_17_ { get; set; }
		public decimal? loss_open_contracts_18_ { get; set; }
		public decimal? Aggregate_profit_loss_contracts_ { get; set; }
		public bool? basis_reported_toIRS_ { get; set; }
		public decimal? Bartering_ { get; set; }
		/// <summary>
		/// The two state slots, a and b, each pair a state name capped at 2, an identification
		/// capped at 20 and a withheld amount. The state names are truncated but not upper-cased,
		/// so their case is kept as given.
		/// </summary>
		public string State_name1_ { get => _State_name1_?.Truncate(2); set => _State_name1_ = value?.Truncate(2); }
		public string State_identification_a_ { get => _State_identification_a_?.Truncate(20); set => _State_identification_a_ = value?.Truncate(20); }
		public decimal? State_tax_withheld_a_ { get; set; }
		public string State_name2_ { get => _State_name2_?.Truncate(2); set => _State_name2_ = value?.Truncate(2); }
		public string State_identification_b_ { get => _State_identification_b_?.Truncate(20); set => _State_identification_b_ = value?.Truncate(20); }
		public decimal? State_tax_withheld_b_ { get; set; }
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		/// <summary>
		/// Capped at 13 by Truncate, and the case is kept as given.
		/// </summary>
		public string CUSIP_number_ { get => _CUSIP_number_?.Truncate(13); set => _CUSIP_number_ = value?.Truncate(13); }
		public bool? FATCA_filiing_requirement_ { get; set; }
		/// <summary>
		/// The leading underscore is needed because a C# identifier cannot start with a digit. Its
		/// key in ToFieldData is therefore "_2nd_TIN_not_#".
		/// </summary>
		public bool? _2nd_TIN_not_ { get; set; }
		public bool? CORRECTED_ { get; set; }
		public bool? VOID_ { get; set; }
		/// <summary>
		/// Recomputed on every read from the payer city, state, postal code and country getters,
		/// and never stored. Because of the getters it gets an upper-cased state but a country with
		/// its input casing. Format on CityStateZipCountryFormatter produces the text.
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
		/// Built the same way as the payer line, but from the recipient fields. The recipient state
		/// and country both keep their input casing.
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

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// A new list is created on each call. Entries follow the declaration order of the
			// properties, with the two computed address lines appended last.
			List<FieldData> FieldDatas = new List<FieldData>();
			// Each key is nameof(property) plus "#", so renaming a property renames its key. This
			// one becomes "PAYERS_TIN_#".
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_TIN_) + "#", Value = PAYERS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_name1_) + "#", Value = PAYERS_name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_street_address1_) + "#", Value = PAYERS_street_address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_street_address2_) + "#", Value = PAYERS_street_address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_city_) + "#", Value = PAYERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_state_) + "#", Value = PAYERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_country_) + "#", Value = PAYERS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_postal_code_) + "#", Value = PAYERS_postal_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_telephone_number_) + "#", Value = PAYERS_telephone_number_ });
			// The key follows the property identifier, so it is "LENDERS_email_#" even though it
			// sits among the payer fields.
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_email_) + "#", Value = LENDERS_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_TIN_) + "#", Value = RECIPIENTS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_name1_) + "#", Value = RECIPIENTS_name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_name2_) + "#", Value = RECIPIENTS_name2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_address1_) + "#", Value = RECIPIENTS_address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_address2_) + "#", Value = RECIPIENTS_address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_city_) + "#", Value = RECIPIENTS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_state_) + "#", Value = RECIPIENTS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_country_) + "#", Value = RECIPIENTS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_ZIP_) + "#", Value = RECIPIENTS_ZIP_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_phone_) + "#", Value = Recipient_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_email_) + "#", Value = Recipient_email_ });
			// This field is emitted as a string, not as a bool. It carries the upper-cased value
			// of at most two characters set above.
			FieldDatas.Add(new FieldDataString { Name = nameof(Applicable_checkbox_) + "#", Value = Applicable_checkbox_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Description_property_) + "#", Value = Description_property_ });
			// DateTime? values go out as FieldDataDate, and a null is passed unchanged.
			FieldDatas.Add(new FieldDataDate { Name = nameof(Date_acquired_) + "#", Value = Date_acquired_ });
			FieldDatas.Add(new FieldDataDate { Name = nameof(Date_sold_) + "#", Value = Date_sold_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Proceeds_) + "#", Value = Proceeds_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Cost_other_basis_) + "#", Value = Cost_other_basis_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Accrued_market_discount_) + "#", Value = Accrued_market_discount_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Wash_loss_disallowed_) + "#", Value = Wash_loss_disallowed_ });
			// Nullable flags go out as FieldDataBool, and a null is passed unchanged.
			FieldDatas.Add(new FieldDataBool { Name = nameof(Short_term_gain_or_loss_) + "#", Value = Short_term_gain_or_loss_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Long_term_gain_or_loss_) + "#", Value = Long_term_gain_or_loss_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Ordinary_) + "#", Value = Ordinary_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Collectibles_) + "#", Value = Collectibles_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(QOF_) + "#", Value = QOF_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Federal_tax_withheld_) + "#", Value = Federal_tax_withheld_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(noncovered_security_) + "#", Value = noncovered_security_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Gross_proceeds_) + "#", Value = Gross_proceeds_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Net_proceeds_) + "#", Value = Net_proceeds_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(loss_not_allowed_1d_) + "#", Value = loss_not_allowed_1d_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Profit_loss_closed_contracts_) + "#", Value = Profit_loss_closed_contracts_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(loss_open_contracts_17_) + "#", Value = loss_open_contracts_17_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(loss_open_contracts_18_) + "#", Value = loss_open_contracts_18_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Aggregate_profit_loss_contracts_) + "#", Value = Aggregate_profit_loss_contracts_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(basis_reported_toIRS_) + "#", Value = basis_reported_toIRS_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Bartering_) + "#", Value = Bartering_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(State_name1_) + "#", Value = State_name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(State_identification_a_) + "#", Value = State_identification_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_tax_withheld_a_) + "#", Value = State_tax_withheld_a_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(State_name2_) + "#", Value = State_name2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(State_identification_b_) + "#", Value = State_identification_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_tax_withheld_b_) + "#", Value = State_tax_withheld_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Account_number_) + "#", Value = Account_number_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CUSIP_number_) + "#", Value = CUSIP_number_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(FATCA_filiing_requirement_) + "#", Value = FATCA_filiing_requirement_ });
			// nameof returns the identifier text, including the leading underscore.
			FieldDatas.Add(new FieldDataBool { Name = nameof(_2nd_TIN_not_) + "#", Value = _2nd_TIN_not_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			// Reading these properties runs the formatter now, so the text reflects the current
			// payer and recipient values when ToFieldData is called.
			FieldDatas.Add(new FieldDataString { Name = nameof(PAYERS_city_state_country_zip_) + "#", Value = PAYERS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIENTS_city_state_country_zip_) + "#", Value = RECIPIENTS_city_state_country_zip_ });
			return FieldDatas;
		}

		/// <summary>
		/// A static zero-length array shared by all instances. StateFilingList copies it, so the
		/// form lists no states.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
