/*
 * Holds one 1098-T record as nullable properties and flattens it into a list of FieldData entries.
 * Each string setter passes its value through Truncate with a per-field limit, and the state and
 * country fields are also upper-cased. Callers set the properties, with the constructor first
 * defaulting both country fields to "US", and then call ToFieldData. ToFieldData reads every
 * property through its getter, so the emitted values carry the same limits and casing. The two
 * combined address properties are rebuilt on each read from the city, state, ZIP and country
 * getters and keep no state of their own.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1098-T record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1098-T")]
	public class _1098_T : I_1098_T, IId
	{
		/// <summary>
		/// Builds a new list from StateFiling, so a caller that adds to or clears the result does
		/// not change the shared static array. Because StateFiling has length zero, the list is
		/// always empty for this form.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing fields for the string properties. In this class they are assigned only inside
		/// the setters below, so each one holds null or a value already passed through Truncate
		/// with its property's limit.
		/// </summary>
		private string _FILERS_employer_ID_no_, _FILERS_Name1_, _FILERS_address_1_, _FILERS_address_2_, _FILERS_city_, _FILERS_state_, _FILERS_country_, _FILERS_ZIP_code_, _FILERS_telephone_number_, _FILERS_email_, _STUDENTS_TIN_, _STUDENTS_Name1_, _STUDENTS_Name2_, _STUDENTS_address_1_, _STUDENTS_address_2_, _STUDENTS_city_, _STUDENTS_state_, _STUDENTS_country_, _STUDENTS_ZIP_, _Recipient_phone_, _Recipient_email_, _Service_Provider_Acct_No_;

		/// <summary>
		/// The country defaults are assigned through their setters, so "US" goes through Truncate
		/// and ToUpper like any other value. Values from an object initializer are assigned after
		/// the constructor body and replace these defaults.
		/// </summary>
		public _1098_T()
		{
			FILERS_country_ = "US";
			STUDENTS_country_ = "US";
		}

		public long Id { get; set; }
		/// <summary>
		/// A null value stays null, because ?. skips the Truncate call. Any other value is stored
		/// after Truncate(20) and passes through Truncate(20) again when it is read.
		/// </summary>
		public string FILERS_employer_ID_no_ { get => _FILERS_employer_ID_no_?.Truncate(20); set => _FILERS_employer_ID_no_ = value?.Truncate(20); }
		public string FILERS_Name1_ { get => _FILERS_Name1_?.Truncate(40); set => _FILERS_Name1_ = value?.Truncate(40); }
		public string FILERS_address_1_ { get => _FILERS_address_1_?.Truncate(250); set => _FILERS_address_1_ = value?.Truncate(250); }
		public string FILERS_address_2_ { get => _FILERS_address_2_?.Truncate(250); set => _FILERS_address_2_ = value?.Truncate(250); }
		public string FILERS_city_ { get => _FILERS_city_?.Truncate(60); set => _FILERS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Truncate runs before ToUpper on both the set and the get path, and ToUpper uses the
		/// current culture. For example, a value set as "ca" is stored and read back as "CA".
		/// </summary>
		public string FILERS_state_ { get => _FILERS_state_?.Truncate(25)?.ToUpper(); set => _FILERS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string FILERS_country_ { get => _FILERS_country_?.Truncate(100)?.ToUpper(); set => _FILERS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string FILERS_ZIP_code_ { get => _FILERS_ZIP_code_?.Truncate(15); set => _FILERS_ZIP_code_ = value?.Truncate(15); }
		public string FILERS_telephone_number_ { get => _FILERS_telephone_number_?.Truncate(25); set => _FILERS_telephone_number_ = value?.Truncate(25); }
		public string FILERS_email_ { get => _FILERS_email_?.Truncate(250); set => _FILERS_email_ = value?.Truncate(250); }
		public string STUDENTS_TIN_ { get => _STUDENTS_TIN_?.Truncate(11); set => _STUDENTS_TIN_ = value?.Truncate(11); }
		/// <summary>
		/// The nullable flags and amounts in this class have no backing field and no limit. Null
		/// means the value was never set, and ToFieldData passes that null through unchanged.
		/// </summary>
		public bool? TIN_verification_ { get; set; }
		public string STUDENTS_Name1_ { get => _STUDENTS_Name1_?.Truncate(250); set => _STUDENTS_Name1_ = value?.Truncate(250); }
		public string STUDENTS_Name2_ { get => _STUDENTS_Name2_?.Truncate(250); set => _STUDENTS_Name2_ = value?.Truncate(250); }
		public string STUDENTS_address_1_ { get => _STUDENTS_address_1_?.Truncate(250); set => _STUDENTS_address_1_ = value?.Truncate(250); }
		public string STUDENTS_address_2_ { get => _STUDENTS_address_2_?.Truncate(250); set => _STUDENTS_address_2_ = value?.Truncate(250); }
		public string STUDENTS_city_ { get => _STUDENTS_city_?.Truncate(250); set => _STUDENTS_city_ = value?.Truncate(250); }
		public string STUDENTS_state_ { get => _STUDENTS_state_?.Truncate(25)?.ToUpper(); set => _STUDENTS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string STUDENTS_country_ { get => _STUDENTS_country_?.Truncate(100)?.ToUpper(); set => _STUDENTS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string STUDENTS_ZIP_ { get => _STUDENTS_ZIP_?.Truncate(25); set => _STUDENTS_ZIP_ = value?.Truncate(25); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(250); set => _Recipient_email_ = value?.Truncate(250); }
		public decimal? Payments_received_ { get; set; }
		public decimal? Adjustments_prior_year_ { get; set; }
		public decimal? Scholarships_grants_ { get; set; }
		public decimal? Adjustments_scholarships_ { get; set; }
		public bool? includes_amounts_ { get; set; }
		public bool? half_time_student_ { get; set; }
		public bool? graduate_student_ { get; set; }
		public decimal? contract_reimb_refund_ { get; set; }
		public string Service_Provider_Acct_No_ { get => _Service_Provider_Acct_No_?.Truncate(20); set => _Service_Provider_Acct_No_ = value?.Truncate(20); }
		public bool? CORRECTED_ { get; set; }
		public bool? VOID_ { get; set; }
		/// <summary>
		/// Recomputed on every read from the student's city, state, ZIP and country getters, so it
		/// reflects their current truncated and upper-cased values. It has no setter and is never
		/// stored; the joined text comes from CityStateZipCountryFormatter.Format.
		/// </summary>
		public string STUDENTS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = STUDENTS_city_;
				CSZC.State = STUDENTS_state_;
				CSZC.Zip = STUDENTS_ZIP_;
				CSZC.Country = STUDENTS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Built the same way as the student line, but from the filer fields. The ZIP comes from
		/// FILERS_ZIP_code_, whose limit is 15, while the student ZIP allows 25.
		/// </summary>
		public string FILERS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = FILERS_city_;
				CSZC.State = FILERS_state_;
				CSZC.Zip = FILERS_ZIP_code_;
				CSZC.Country = FILERS_country_;
				return CSZC.Format();
			}
		}

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// A new list is created on each call. Entries follow the order of the property
			// declarations, and the two combined address lines come last.
			List<FieldData> FieldDatas = new List<FieldData>();
			// nameof ties each key to the property identifier, so renaming a property also changes
			// its key. Here the key is "FILERS_employer_ID_no_#".
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_employer_ID_no_) + "#", Value = FILERS_employer_ID_no_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_Name1_) + "#", Value = FILERS_Name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_address_1_) + "#", Value = FILERS_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_address_2_) + "#", Value = FILERS_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_city_) + "#", Value = FILERS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_state_) + "#", Value = FILERS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_country_) + "#", Value = FILERS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_ZIP_code_) + "#", Value = FILERS_ZIP_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_telephone_number_) + "#", Value = FILERS_telephone_number_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_email_) + "#", Value = FILERS_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_TIN_) + "#", Value = STUDENTS_TIN_ });
			// Nullable bools are added as FieldDataBool with any null kept. At this point an unset
			// flag therefore stays distinct from false.
			FieldDatas.Add(new FieldDataBool { Name = nameof(TIN_verification_) + "#", Value = TIN_verification_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_Name1_) + "#", Value = STUDENTS_Name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_Name2_) + "#", Value = STUDENTS_Name2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_address_1_) + "#", Value = STUDENTS_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_address_2_) + "#", Value = STUDENTS_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_city_) + "#", Value = STUDENTS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_state_) + "#", Value = STUDENTS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_country_) + "#", Value = STUDENTS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_ZIP_) + "#", Value = STUDENTS_ZIP_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_phone_) + "#", Value = Recipient_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_email_) + "#", Value = Recipient_email_ });
			// Amounts are passed exactly as stored, as decimal?, with no rounding or defaulting in
			// this method.
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Payments_received_) + "#", Value = Payments_received_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Adjustments_prior_year_) + "#", Value = Adjustments_prior_year_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Scholarships_grants_) + "#", Value = Scholarships_grants_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Adjustments_scholarships_) + "#", Value = Adjustments_scholarships_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(includes_amounts_) + "#", Value = includes_amounts_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(half_time_student_) + "#", Value = half_time_student_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(graduate_student_) + "#", Value = graduate_student_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(contract_reimb_refund_) + "#", Value = contract_reimb_refund_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Service_Provider_Acct_No_) + "#", Value = Service_Provider_Acct_No_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			// Reading these properties runs the formatter at this point, so the emitted text
			// matches the city, state, ZIP and country values the record holds when ToFieldData is
			// called.
			FieldDatas.Add(new FieldDataString { Name = nameof(STUDENTS_city_state_country_zip_) + "#", Value = STUDENTS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(FILERS_city_state_country_zip_) + "#", Value = FILERS_city_state_country_zip_ });
			return FieldDatas;
		}

		/// <summary>
		/// A static zero-length array shared by every instance. StateFilingList copies it, so the
		/// form lists no states.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
