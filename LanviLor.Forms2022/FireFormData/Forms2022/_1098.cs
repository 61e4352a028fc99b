/*
 * Holds one mortgage-interest record as a property bag. It carries lender and borrower names,
 * addresses and contacts as normalized strings, amounts, dates and checkboxes as nullable values,
 * and two computed address lines. The constructor seeds the year through its setter. String
 * properties keep their text in private backing fields and are length-limited on both assignment
 * and read, with state and country also upper-cased. ToFieldData reads each printable property
 * through its getter and pairs it with a key made from the property name; Id and the empty
 * state-filing list stay out of that output.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1098 record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1098")]
	public class _1098 : I_1098, IId
	{
		/// <summary>
		/// Returns a fresh copy of the shared, zero-length StateFiling array. The result is
		/// therefore empty on every call, and changes to it never reach the array.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing stores for the string properties, null until assigned; the null-conditional
		/// calls in each accessor keep null as null. Other1_a's store has no trailing underscore,
		/// matching its property.
		/// </summary>
		private string _LENDERS_TIN_, _Calendar_year_, _LENDERS_name1_, _LENDERS_street_address1_, _LENDERS_street_address2_, _LENDERS_city_, _LENDERS_state_, _LENDERS_country_, _LENDERS_postal_code_, _LENDERS_telephone_number_, _LENDERS_email_, _BORROWERS_TIN_, _BORROWERS_name1_, _BORROWERS_name2_, _BORROWERS_address1_, _BORROWERS_address2_, _BORROWERS_city_, _BORROWERS_state_, _BORROWERS_country_, _BORROWERS_ZIP_, _Borrowers_phone_, _Borrowers_email_, _Description_property1_, _Other1_a, _Account_number_;

		public _1098()
		{
			// Set through the setter, so the two-character limit applies to the default as well. A
			// deserializer that assigns properties after this constructor replaces "22" only when
			// the input supplies a year.
			Calendar_year_ = "22";
		}

		public long Id { get; set; }
		public string LENDERS_TIN_ { get => _LENDERS_TIN_?.Truncate(11); set => _LENDERS_TIN_ = value?.Truncate(11); }
		public string Calendar_year_ { get => _Calendar_year_?.Truncate(2); set => _Calendar_year_ = value?.Truncate(2); }
		public string LENDERS_name1_ { get => _LENDERS_name1_?.Truncate(250); set => _LENDERS_name1_ = value?.Truncate(250); }
		public string LENDERS_street_address1_ { get => _LENDERS_street_address1_?.Truncate(250); set => _LENDERS_street_address1_ = value?.Truncate(250); }
		public string LENDERS_street_address2_ { get => _LENDERS_street_address2_?.Truncate(250); set => _LENDERS_street_address2_ = value?.Truncate(250); }
		public string LENDERS_city_ { get => _LENDERS_city_?.Truncate(60); set => _LENDERS_city_ = value?.Truncate(60); }
		/// <summary>
		/// The text is limited to 25 characters first and then upper-cased using the current
		/// culture, so "tx" is stored and read as "TX". The country field uses the same order with
		/// a limit of 100.
		/// </summary>
		public string LENDERS_state_ { get => _LENDERS_state_?.Truncate(25)?.ToUpper(); set => _LENDERS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string LENDERS_country_ { get => _LENDERS_country_?.Truncate(100)?.ToUpper(); set => _LENDERS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string LENDERS_postal_code_ { get => _LENDERS_postal_code_?.Truncate(15); set => _LENDERS_postal_code_ = value?.Truncate(15); }
		public string LENDERS_telephone_number_ { get => _LENDERS_telephone_number_?.Truncate(25); set => _LENDERS_telephone_number_ = value?.Truncate(25); }
		public string LENDERS_email_ { get => _LENDERS_email_?.Truncate(250); set => _LENDERS_email_ = value?.Truncate(250); }
		/// <summary>
		/// The borrower's identifier has the same limit of 11 as the lender's.
		/// </summary>
		public string BORROWERS_TIN_ { get => _BORROWERS_TIN_?.Truncate(11); set => _BORROWERS_TIN_ = value?.Truncate(11); }
		public string BORROWERS_name1_ { get => _BORROWERS_name1_?.Truncate(250); set => _BORROWERS_name1_ = value?.Truncate(250); }
		public string BORROWERS_name2_ { get => _BORROWERS_name2_?.Truncate(250); set => _BORROWERS_name2_ = value?.Truncate(250); }
		public string BORROWERS_address1_ { get => _BORROWERS_address1_?.Truncate(250); set => _BORROWERS_address1_ = value?.Truncate(250); }
		public string BORROWERS_address2_ { get => _BORROWERS_address2_?.Truncate(250); set => _BORROWERS_address2_ = value?.Truncate(250); }
		public string BORROWERS_city_ { get => _BORROWERS_city_?.Truncate(60); set => _BORROWERS_city_ = value?.Truncate(60); }
		public string BORROWERS_state_ { get => _BORROWERS_state_?.Truncate(25)?.ToUpper(); set => _BORROWERS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string BORROWERS_country_ { get => _BORROWERS_country_?.Truncate(100)?.ToUpper(); set => _BORROWERS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string BORROWERS_ZIP_ { get => _BORROWERS_ZIP_?.Truncate(15); set => _BORROWERS_ZIP_ = value?.Truncate(15); }
		public string Borrowers_phone_ { get => _Borrowers_phone_?.Truncate(25); set => _Borrowers_phone_ = value?.Truncate(25); }
		public string Borrowers_email_ { get => _Borrowers_email_?.Truncate(250); set => _Borrowers_email_ = value?.Truncate(250); }
		public decimal? Mortgage_interest_ { get; set; }
		public decimal? Outstanding_mortgage_ { get; set; }
		/// <summary>
		/// Dates have no backing field or checks, and null reaches FieldDataDate unchanged.
		/// </summary>
		public DateTime? Mortgage_origination_date_ { get; set; }
		public decimal? Refund_overpaid_interest_ { get; set; }
		public decimal? Mortgage_insurance_premiums_ { get; set; }
		public decimal? Points_paid_ { get; set; }
		public bool? address_securing_property_ { get; set; }
		/// <summary>
		/// The property description and Other1_a share a limit of 39 characters, far below the 250
		/// used for names and addresses.
		/// </summary>
		public string Description_property1_ { get => _Description_property1_?.Truncate(39); set => _Description_property1_ = value?.Truncate(39); }
		/// <summary>
		/// A nullable count with no range check, so zero and negative values are kept as entered.
		/// </summary>
		public int? Number_properties_ { get; set; }
		public string Other1_a { get => _Other1_a?.Truncate(39); set => _Other1_a = value?.Truncate(39); }
		public DateTime? Mortgage_acquisition_date_ { get; set; }
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		public bool? CORRECTED_ { get; set; }
		/// <summary>
		/// Rebuilt on every read from the getters, so its parts are already limited and
		/// upper-cased. With no setter and no cache, it always reflects the current city, state,
		/// ZIP and country.
		/// </summary>
		public string BORROWERS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = BORROWERS_city_;
				CSZC.State = BORROWERS_state_;
				CSZC.Zip = BORROWERS_ZIP_;
				CSZC.Country = BORROWERS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// The lender line takes its ZIP from LENDERS_postal_code_, since the lender has no
		/// property named ZIP.
		/// </summary>
		public string LENDERS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = LENDERS_city_;
				CSZC.State = LENDERS_state_;
				CSZC.Zip = LENDERS_postal_code_;
				CSZC.Country = LENDERS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Declared after the computed lines and added last in ToFieldData.
		/// </summary>
		public bool? VOID_ { get; set; }

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// Entries follow the order of the statements below. Each key is the nameof result plus
			// "#", such as "LENDERS_TIN_#", so renaming a property changes its key and the
			// printable form's field must change with it.
			List<FieldData> FieldDatas = new List<FieldData>();
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_TIN_) + "#", Value = LENDERS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Calendar_year_) + "#", Value = Calendar_year_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_name1_) + "#", Value = LENDERS_name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_street_address1_) + "#", Value = LENDERS_street_address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_street_address2_) + "#", Value = LENDERS_street_address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_city_) + "#", Value = LENDERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_state_) + "#", Value = LENDERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_country_) + "#", Value = LENDERS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_postal_code_) + "#", Value = LENDERS_postal_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_telephone_number_) + "#", Value = LENDERS_telephone_number_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_email_) + "#", Value = LENDERS_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_TIN_) + "#", Value = BORROWERS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_name1_) + "#", Value = BORROWERS_name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_name2_) + "#", Value = BORROWERS_name2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_address1_) + "#", Value = BORROWERS_address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_address2_) + "#", Value = BORROWERS_address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_city_) + "#", Value = BORROWERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_state_) + "#", Value = BORROWERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_country_) + "#", Value = BORROWERS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_ZIP_) + "#", Value = BORROWERS_ZIP_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Borrowers_phone_) + "#", Value = Borrowers_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Borrowers_email_) + "#", Value = Borrowers_email_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Mortgage_interest_) + "#", Value = Mortgage_interest_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Outstanding_mortgage_) + "#", Value = Outstanding_mortgage_ });
			// DateTime? properties map to FieldDataDate, and Number_properties_ below maps to
			// FieldDataInt. Strings, decimals and bools use FieldDataString, FieldDataDecimal and
			// FieldDataBool.
			FieldDatas.Add(new FieldDataDate { Name = nameof(Mortgage_origination_date_) + "#", Value = Mortgage_origination_date_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Refund_overpaid_interest_) + "#", Value = Refund_overpaid_interest_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Mortgage_insurance_premiums_) + "#", Value = Mortgage_insurance_premiums_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Points_paid_) + "#", Value = Points_paid_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(address_securing_property_) + "#", Value = address_securing_property_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Description_property1_) + "#", Value = Description_property1_ });
			FieldDatas.Add(new FieldDataInt { Name = nameof(Number_properties_) + "#", Value = Number_properties_ });
			// This key is "Other1_a#", without the underscore before "#" that the other keys have.
			FieldDatas.Add(new FieldDataString { Name = nameof(Other1_a) + "#", Value = Other1_a });
			FieldDatas.Add(new FieldDataDate { Name = nameof(Mortgage_acquisition_date_) + "#", Value = Mortgage_acquisition_date_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Account_number_) + "#", Value = Account_number_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			// Both computed lines are built at this point from the current values and sent
			// alongside the separate parts they combine.
			FieldDatas.Add(new FieldDataString { Name = nameof(BORROWERS_city_state_country_zip_) + "#", Value = BORROWERS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(LENDERS_city_state_country_zip_) + "#", Value = LENDERS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			return FieldDatas;
		}

		/// <summary>
		/// Shared by every instance and never filled. Static initialization runs before first use,
		/// so StateFilingList can read this field even though it is declared below.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
