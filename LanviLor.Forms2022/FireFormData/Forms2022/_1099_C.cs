/*
 * Holds one 1099-C record, covering creditor and debtor identity and address, the debt details and
 * the corrected and void flags, and flattens it into FieldData entries keyed by property name.
 * Each string setter passes its value through Truncate with a per-field limit. The state, country
 * and event-code fields are also upper-cased. The constructor seeds the two-character calendar
 * year with "22" and both country fields with "US". ToFieldData reads each property through its
 * getter, and the two combined address lines are rebuilt at that moment from the city, state, ZIP
 * and country getters.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One 1099-C record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("1099-C")]
	public class _1099_C : I_1099_C, IId
	{
		/// <summary>
		/// Returns a new list copied from the static StateFiling array. The list is always empty,
		/// and changing it does not touch the array.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing fields for the string properties. In this class they are assigned only in the
		/// setters below, so each holds null or a value already passed through Truncate.
		/// </summary>
		private string _Calendar_year_, _CREDITORS_federal_ID_no_, _CREDITORS_Name1_, _CREDITORS_address1_, _CREDITORS_address2_, _CREDITORS_city_, _CREDITORS_state_, _CREDITORS_country_, _CREDITORS_ZIP_code_, _CREDITORS_telephone_number_, _Creditors_email_, _DEBTORS_TIN_, _DEBTORS_Name1_, _DEBTORS_Name2_, _DEBTORS_Address1_, _DEBTORS_Address2_, _DEBTORS_city_, _DEBTORS_state_, _DEBTORS_country_, _DEBTORS_ZIP_, _Recipient_phone_, _Recipient_email_, _Debt_description1_, _Identifiable_event_code_, _Account_number_;

		/// <summary>
		/// All three defaults are assigned through their setters, so they pass through the same
		/// Truncate and, where present, ToUpper steps. Object initializer values are assigned after
		/// this body and replace them.
		/// </summary>
		public _1099_C()
		{
			// "22" fits the 2-character cap on Calendar_year_ and matches the last two digits of
			// the FormYear(2022) attribute. A caller can still overwrite it.
			Calendar_year_ = "22";
			CREDITORS_country_ = "US";
			DEBTORS_country_ = "US";
		}

		public long Id { get; set; }
		/// <summary>
		/// Only two characters survive Truncate(2), so a four-digit year such as "2022" would not
		/// be kept whole.
		/// </summary>
		public string Calendar_year_ { get => _Calendar_year_?.Truncate(2); set => _Calendar_year_ = value?.Truncate(2); }
		public string CREDITORS_federal_ID_no_ { get => _CREDITORS_federal_ID_no_?.Truncate(11); set => _CREDITORS_federal_ID_no_ = value?.Truncate(11); }
		public string CREDITORS_Name1_ { get => _CREDITORS_Name1_?.Truncate(250); set => _CREDITORS_Name1_ = value?.Truncate(250); }
		public string CREDITORS_address1_ { get => _CREDITORS_address1_?.Truncate(250); set => _CREDITORS_address1_ = value?.Truncate(250); }
		public string CREDITORS_address2_ { get => _CREDITORS_address2_?.Truncate(250); set => _CREDITORS_address2_ = value?.Truncate(250); }
		public string CREDITORS_city_ { get => _CREDITORS_city_?.Truncate(60); set => _CREDITORS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Truncate runs before ToUpper on both paths. For example, "tx" is stored and read back as
		/// "TX".
		/// </summary>
		public string CREDITORS_state_ { get => _CREDITORS_state_?.Truncate(25)?.ToUpper(); set => _CREDITORS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string CREDITORS_country_ { get => _CREDITORS_country_?.Truncate(100)?.ToUpper(); set => _CREDITORS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string CREDITORS_ZIP_code_ { get => _CREDITORS_ZIP_code_?.Truncate(15); set => _CREDITORS_ZIP_code_ = value?.Truncate(15); }
		public string CREDITORS_telephone_number_ { get => _CREDITORS_telephone_number_?.Truncate(25); set => _CREDITORS_telephone_number_ = value?.Truncate(25); }
		public string Creditors_email_ { get => _Creditors_email_?.Truncate(250); set => _Creditors_email_ = value?.Truncate(250); }
		/// <summary>
		/// Capped at 11 by Truncate, the same limit as CREDITORS_federal_ID_no_.
		/// </summary>
		public string DEBTORS_TIN_ { get => _DEBTORS_TIN_?.Truncate(11); set => _DEBTORS_TIN_ = value?.Truncate(11); }
		public string DEBTORS_Name1_ { get => _DEBTORS_Name1_?.Truncate(250); set => _DEBTORS_Name1_ = value?.Truncate(250); }
		public string DEBTORS_Name2_ { get => _DEBTORS_Name2_?.Truncate(250); set => _DEBTORS_Name2_ = value?.Truncate(250); }
		public string DEBTORS_Address1_ { get => _DEBTORS_Address1_?.Truncate(250); set => _DEBTORS_Address1_ = value?.Truncate(250); }
		public string DEBTORS_Address2_ { get => _DEBTORS_Address2_?.Truncate(250); set => _DEBTORS_Address2_ = value?.Truncate(250); }
		public string DEBTORS_city_ { get => _DEBTORS_city_?.Truncate(60); set => _DEBTORS_city_ = value?.Truncate(60); }
		public string DEBTORS_state_ { get => _DEBTORS_state_?.Truncate(25)?.ToUpper(); set => _DEBTORS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string DEBTORS_country_ { get => _DEBTORS_country_?.Truncate(100)?.ToUpper(); set => _DEBTORS_country_ = value?.Truncate(100)?.ToUpper(); }
		public string DEBTORS_ZIP_ { get => _DEBTORS_ZIP_?.Truncate(15); set => _DEBTORS_ZIP_ = value?.Truncate(15); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(250); set => _Recipient_email_ = value?.Truncate(250); }
		/// <summary>
		/// Kept as DateTime? with no normalization, and null means not set. ToFieldData sends it as
		/// FieldDataDate.
		/// </summary>
		public DateTime? Date_identifiable_ { get; set; }
		public decimal? Amount_debt_discharged_ { get; set; }
		public decimal? Interest_included_ { get; set; }
		/// <summary>
		/// Capped at 120 by Truncate, and the case is kept as given.
		/// </summary>
		public string Debt_description1_ { get => _Debt_description1_?.Truncate(120); set => _Debt_description1_ = value?.Truncate(120); }
		public bool? Debtor_liable_ { get; set; }
		/// <summary>
		/// Capped at 2 by Truncate and then upper-cased on both paths. For example, "ab" becomes
		/// "AB".
		/// </summary>
		public string Identifiable_event_code_ { get => _Identifiable_event_code_?.Truncate(2)?.ToUpper(); set => _Identifiable_event_code_ = value?.Truncate(2)?.ToUpper(); }
		public decimal? Fair_market_value_ { get; set; }
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		public bool? CORRECTED_ { get; set; }
		/// <summary>
		/// Recomputed on every read from the creditor's city, state, ZIP and country getters, and
		/// never stored. Format on CityStateZipCountryFormatter joins them.
		/// </summary>
		public string CREDITORS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = CREDITORS_city_;
				CSZC.State = CREDITORS_state_;
				CSZC.Zip = CREDITORS_ZIP_code_;
				CSZC.Country = CREDITORS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Built the same way as the creditor line, but from the debtor fields.
		/// </summary>
		public string DEBTORS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = DEBTORS_city_;
				CSZC.State = DEBTORS_state_;
				CSZC.Zip = DEBTORS_ZIP_;
				CSZC.Country = DEBTORS_country_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Declared after the computed address lines. ToFieldData follows declaration order, so
		/// VOID_ is the last entry in its list.
		/// </summary>
		public bool? VOID_ { get; set; }

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// A new list is created on each call, and its order mirrors the property declarations.
			List<FieldData> FieldDatas = new List<FieldData>();
			// Each key is nameof(property) plus "#", so renaming a property renames its key. This
			// one becomes "Calendar_year_#".
			FieldDatas.Add(new FieldDataString { Name = nameof(Calendar_year_) + "#", Value = Calendar_year_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_federal_ID_no_) + "#", Value = CREDITORS_federal_ID_no_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_Name1_) + "#", Value = CREDITORS_Name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_address1_) + "#", Value = CREDITORS_address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_address2_) + "#", Value = CREDITORS_address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_city_) + "#", Value = CREDITORS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_state_) + "#", Value = CREDITORS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_country_) + "#", Value = CREDITORS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_ZIP_code_) + "#", Value = CREDITORS_ZIP_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_telephone_number_) + "#", Value = CREDITORS_telephone_number_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Creditors_email_) + "#", Value = Creditors_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_TIN_) + "#", Value = DEBTORS_TIN_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_Name1_) + "#", Value = DEBTORS_Name1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_Name2_) + "#", Value = DEBTORS_Name2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_Address1_) + "#", Value = DEBTORS_Address1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_Address2_) + "#", Value = DEBTORS_Address2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_city_) + "#", Value = DEBTORS_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_state_) + "#", Value = DEBTORS_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_country_) + "#", Value = DEBTORS_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_ZIP_) + "#", Value = DEBTORS_ZIP_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_phone_) + "#", Value = Recipient_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_email_) + "#", Value = Recipient_email_ });
			// Nullable dates, amounts and flags are passed as they are, with null values kept.
			FieldDatas.Add(new FieldDataDate { Name = nameof(Date_identifiable_) + "#", Value = Date_identifiable_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Amount_debt_discharged_) + "#", Value = Amount_debt_discharged_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Interest_included_) + "#", Value = Interest_included_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Debt_description1_) + "#", Value = Debt_description1_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Debtor_liable_) + "#", Value = Debtor_liable_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Identifiable_event_code_) + "#", Value = Identifiable_event_code_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Fair_market_value_) + "#", Value = Fair_market_value_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Account_number_) + "#", Value = Account_number_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(CORRECTED_) + "#", Value = CORRECTED_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(CREDITORS_city_state_country_zip_) + "#", Value = CREDITORS_city_state_country_zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(DEBTORS_city_state_country_zip_) + "#", Value = DEBTORS_city_state_country_zip_ });
			// Because of the declaration order above, this entry comes after the two address lines
			// rather than before them.
			FieldDatas.Add(new FieldDataBool { Name = nameof(VOID_) + "#", Value = VOID_ });
			return FieldDatas;
		}

		/// <summary>
		/// A static zero-length array shared by all instances. StateFilingList copies it, so the
		/// form lists no states.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
