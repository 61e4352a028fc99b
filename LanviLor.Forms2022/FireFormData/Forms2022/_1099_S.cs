/*
 * Holds one 2022 1099-S record and hands its values to a form printer as a list of named fields.
 * The constructor assigns its defaults through the properties, so those defaults pass through the
 * same Truncate and ToUpper steps as any later assignment. Nullable date, decimal and bool
 * properties are plain auto-properties with no length or case rule. The two combined
 * city/state/ZIP/country strings are never stored; each read builds them again from the current
 * field values. ToFieldData reads every property at the moment it is called, so it reflects
 * whatever was set beforehand.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1099-S record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1099-S")]
	public class _1099_S : I_1099_S, IId
	{
		/// <summary>
		/// Builds a new list from the shared static StateFiling array, which has zero length, so
		/// every call returns a fresh empty list that a caller can modify without affecting other
		/// instances.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing stores for the string properties. Only the setters write them, so each holds a
		/// value that is already cut to its field's limit. A null assignment stays null because the
		/// ?. operator skips Truncate and ToUpper.
		/// </summary>
		private string _Calendar_year_, _FILERS_federal_ID_no_, _FILERS_Name1_, _FILERS_address1_, _FILERS_address2_, _FILERS_city_, _FILERS_state_, _FILERS_country_code_, _FILERS_ZIP_code_, _FILERS_telephone_number_, _FILERS_email_, _TRANSFERORS_TIN_, _TRANSFERORS_Name1_, _TRANSFERORS_Name2_, _TRANSFERORS_Address1_, _TRANSFERORS_Address2_, _TRANSFERORS_city_, _TRANSFERORS_state_, _TRANSFERORS_country_, _TRANSFERORS_ZIP_, _TRANSFERORS_phone_, _TRANSFERORS_email_, _Address_legal_description_, _Account_number_;

		public _1099_S()
		{
			// "22" fits the two-character limit of Calendar_year_, so it is stored unchanged; any
			// later assignment replaces it.
			Calendar_year_ = "22";
			// Both country defaults go through the country setters, which truncate to 100
			// characters and upper-case the value.
			FILERS_country_code_ = "US";
			TRANSFERORS_country_ = "US";
		}

		/// <summary>
		/// Id is the only property that ToFieldData leaves out, so it never reaches the printed
		/// field list.
		/// </summary>
		public long Id { get; set; }
		public string Calendar_year_ { get => _Calendar_year_?.Truncate(2); set => _Calendar_year_ = value?.Truncate(2); }
		public string FILERS_federal_ID_no_ { get => _FILERS_federal_ID_no_?.Truncate(11); set => _FILERS_federal_ID_no_ = value?.Truncate(11); }
		public string FILERS_Name1_ { get => _FILERS_Name1_?.Truncate(250); set => _FILERS_Name1_ = value?.Truncate(250); }
		public string FILERS_address1_ { get => _FILERS_address1_?.Truncate(250); set => _FILERS_address1_ = value?.Truncate(250); }
		public string FILERS_address2_ { get => _FILERS_address2_?.Truncate(250); set => _FILERS_address2_ = value?.Truncate(250); }
		public string FILERS_city_ { get => _FILERS_city_?.Truncate(60); set => _FILERS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Truncation runs before upper-casing, so a value of "ny" is stored and returned as "NY".
		/// Repeating the same steps in the getter gives the same result as a second time through,
		/// so reading back a stored value does not change it.
		/// </summary>
		public string FILERS_state_ { get => _FILERS_state_?.Truncate(25)?.ToUpper(); set => _FILERS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string FILERS_country_code_ { get => _FILERS_country_code_?.Truncate(100)?.ToUpper(); set => _FILERS_country_code_ = value?.Truncate(100)?.ToUpper(); }
		public string FILERS_ZIP_code_ { get => _FILERS_ZIP_code_?.Truncate(15); set => _FILERS_ZIP_code_ = value?.Truncate(15); }
		public string FILERS_telephone_number_ { get => _FILERS_telephone_number_?.Truncate(25); set => _FILERS_telephone_number_ = value?.Truncate(25); }
		public string FILERS_email_ { get => _FILERS_email_?.Truncate(250); set => _FILERS_email_ = value?.Truncate(250); }
		public string TRANSFERORS_TIN_ { get => _TRANSFERORS_TIN_?.Truncate(11); set => _TRANSFERORS_TIN_ = value?.Truncate(11); }
		public string TRANSFERORS_Name1_ { get => _TRANSFERORS_Name1_?.Truncate(250); set => _TRANSFERORS_Name1_ = value?.Truncate(250); }
		public string TRANSFERORS_Name2_ { get => _TRANSFERORS_Name2_?.Truncate(250); set => _TRANSFERORS_Name2_ = value?.Truncate(250); }
		public string TRANSFERORS_Address1_ { get => _TRANSFERORS_Address1_?.Truncate(250); set => _TRANSFERORS_Address1_ = value?.Truncate(250); }
		public string TRANSFERORS_Address2_ { get => _TRANSFERORS_Address2_?.Truncate(250); set => _TRANSFERORS_Address2_ = value?.Truncate(250); }
		public string TRANSFERORS_city_ { get => _TRANSFERORS_city_?.Truncate(60); set => _TRANSFERORS_city_ = value?.Truncate(60); }
		public string TRANSFERORS_state_ { get => _TRANSFERORS_state_?.Truncate(25)?.ToUpper(); set => _TRANSFERORS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string TRANSFERORS_country_ { get => _TRANSFERORS_country_?.Truncate(100)?.ToUpper(); set => _TRANSFERORS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string TRANSFERORS_ZIP_ { get => _TRANSFERORS_ZIP_?.Truncate(15); set => _TRANSFERORS_ZIP_ = value?.Truncate(15); }
		public string TRANSFERORS_phone_ { get => _TRANSFERORS_phone_?.Truncate(25); set => _TRANSFERORS_phone_ = value?.Truncate(25); }
		public string TRANSFERORS_email_ { get => _TRANSFERORS_email_?.Truncate(250); set => _TRANSFERORS_email_ = value?.Truncate(250); }
		/// <summary>
		/// A null here means the box was left empty; ToFieldData passes the null on unchanged
		/// inside its FieldDataDate.
		/// </summary>
		public DateTime? Date_closing_ { get; set; }
		/// <summary>
		/// No rounding or range check is applied; whatever decimal is assigned is printed as given.
		/// </summary>
		public decimal? Gross_proceeds_ { get; set; }
		public string Address_legal_description_ { get => _Address_legal_description_?.Truncate(120); set => _Address_legal_description_ = value?.Truncate(120); }
		/// <summary>
		/// These two nullable bools, along with CORRECTED_ and VOID_, are passed to FieldDataBool
		/// with null kept distinct from false.
		/// </summary>
		public bool? transferor_received_property_ { get; set; }
		public bool? transferor_foreign_person_ { get; set; }
		public decimal? Buyers_realestate_tax_ { get; set; }
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		public bool? CORRECTED_ { get; set; }
		public bool? VOID_ { get; set; }
		/// <summary>
		/// Computed on every read from the filer's city, state, ZIP and country getters, so the
		/// formatter always receives the truncated and upper-cased values. Changing any of those
		/// four fields changes this string the next time it is read.
		/// </summary>
		public string FILERS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = FILERS_city_;
				CSZC.State = FILERS_state_;
				CSZC.Zip = FILERS_ZIP_code_;
				CSZC.Country = FILERS_country_code_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Built the same way as the filer line, but from the transferor's city, state, ZIP and
		/// country.
		/// </summary>
		public string TRANSFERORS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = TRANSFERORS_city_;
				CSZC.State = TRANSFERORS_state_;
				CSZC.Zip = TRANSFERORS_ZIP_;
				CSZC.Country = TRANSFERORS_country_;
				return CSZC.Format();
			}
		}

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// Fields are added in property declaration order, with the two computed address lines
			// last, which gives 33 entries. For a new record, the first entry is named
			// "Calendar_year_#" with value "22", and the FILERS_country_code_# entry holds "US".
			List<FieldData> FieldDatas = new List<FieldData>();
			FieldDatas.Add(new FieldDataString { Name = nameof(Calendar_year_) + "#", Value = Calendar_year_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_federal_ID_no_) + "#", Value = FILERS_federal_ID_no_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_Name1_) + "#", Value = FILERS_Name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_address1_) + "#", Value = FILERS_address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_address2_) + "#", Value = FILERS_address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_city_) + "#", Value = FILERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_state_) + "#", Value = FILERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_country_code_) + "#", Value = FILERS_country_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_ZIP_code_) + "#", Value = FILERS_ZIP_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_telephone_number_) + "#", Value = FILERS_telephone_number_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_email_) + "#", Value = FILERS_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_TIN_) + "#", Value = TRANSFERORS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_Name1_) + "#", Value = TRANSFERORS_Name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_Name2_) + "#", Value = TRANSFERORS_Name2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_Address1_) + "#", Value = TRANSFERORS_Address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_Address2_) + "#", Value = TRANSFERORS_Address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_city_) + "#", Value = TRANSFERORS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_state_) + "#", Value = TRANSFERORS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_country_) + "#", Value = TRANSFERORS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_ZIP_) + "#", Value = TRANSFERORS_ZIP_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_phone_) + "#", Value = TRANSFERORS_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_email_) + "#", Value = TRANSFERORS_email_ });
			// The date and decimal entries carry nullable values, so an unset closing date or
			// amount reaches the form as null rather than a default value.
			FieldDatas.Add(new FieldDataDate { Name = nameof(Date_closing_) + "#", Value = Date_closing_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Gross_proceeds_) + "#", Value = Gross_proceeds_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Address_legal_description_) + "#", Value = Address_legal_description_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(transferor_received_property_) + "#", Value = transferor_received_property_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(transferor_foreign_person_) + "#", Value = transferor_foreign_person_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Buyers_realestate_tax_) + "#", Value = Buyers_realestate_tax_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Account_number_) + "#", Value = Account_number_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			// Reading the computed property here runs CityStateZipCountryFormatter once for each
			// call to ToFieldData.
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_city_state_country_zip_) + "#", Value = FILERS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(TRANSFERORS_city_state_country_zip_) + "#", Value = TRANSFERORS_city_state_country_zip_ });
			return FieldDatas;
		}

		/// <summary>
		/// Static and of zero length, so all instances share it; StateFilingList copies it rather
		/// than handing it out directly.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
