/*
 * Holds one employer-to-employee wage record as a property bag whose string values are normalized
 * when assigned and again when read, and turns it into a flat list of named, typed values for
 * filling a printable form. The constructor seeds both country fields through their setters. The
 * string properties keep their text in private backing fields, while the numeric, yes/no and
 * computed properties pass straight through. ToFieldData reads each printable property through its
 * getter, so it sees the normalized text and freshly built city-state-zip lines, and pairs each
 * value with a key made from the property name. Id and the state-filing list are not part of that
 * output.
 */
using System;
using System.Collections.Generic;
using DorbeVo;
using DorbeVo.Forms2022;
using FireFormValidations;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// One W-2 record for 2022. String setters truncate on the way in and getters truncate again
	/// on the way out; upper-cased fields are upper-cased both ways. ToFieldData gives the values keyed by the
	/// form's field names.
	/// </summary>
	[FormYear(2022), FormType("W-2")]
	public class W_2 : IW_2, IId
	{
		/// <summary>
		/// Copies the shared StateFiling array into a new list on each call, so a caller that adds
		/// to or clears the result cannot change the static array or what the next caller receives.
		/// Because that array has zero length, the list returned here starts empty every time.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing stores for the normalized string properties. Each starts as null, and every
		/// accessor passes null through unchanged because of its null-conditional calls. The _12
		/// code fields carry a double underscore because their property names already begin with
		/// one.
		/// </summary>
		private string _Employer_ID_number_, _Employers_Name_, _Employers_address_1_, _Employers_address_2_, _Employers_city_, _Employers_state_, _Employers_country_code_, _Employers_ZIP_code_, _Payers_phone_, _Payer_email_, _Employee_social_number_, _Employees_first_name_, _Employees_initial_, _Employees_last_name_, _Employees_suffix_, _Employees_address_1_, _Employees_address_2_, _Employees_city_, _Employees_state_, _Employees_country_, _Employees_ZIP_code_, _Recipient_phone_, _Recipient_email_, _Control_number_, __12_code_a_, __12_code_b_, __12_code_c_, __12_code_d_, _Other_a_, _Other_b_, _Other_c_, _StatePayers_state_a1_, _Employers_state_ID_no_a_, _Locality_name_a_, _StatePayers_state_b1_, _Employers_state_ID_no_b_, _Locality_name_b_, _Kind_of_Payer_, _Kind_of_Employer_;

		public W_2()
		{
			// Both defaults go through the property setters rather than the fields, so they are
			// upper-cased and length-limited like any later value. A deserializer that builds the
			// object with this constructor and then assigns properties keeps "US" when the input
			// omits the country. It replaces "US", even with null, when the input supplies a
			// value.
			Employers_country_code_ = "US";
			Employees_country_ = "US";
		}

		/// <summary>
		/// Identifies the record but is not emitted by ToFieldData, so it never reaches the printed
		/// form.
		/// </summary>
		public long Id { get; set; }
		/// <summary>
		/// Every limited string follows this pattern: the setter stores value?.Truncate(n), and the
		/// getter applies the same call again. A stored value that is already within the limit
		/// therefore comes back as stored, and null stays null. The limit here is 11, the same as
		/// for the employee social number.
		/// </summary>
		public string Employer_ID_number_ { get => _Employer_ID_number_?.Truncate(11); set => _Employer_ID_number_ = value?.Truncate(11); }
		/// <summary>
		/// The employee's first name and middle initial on one line.
		/// </summary>
		public string RECIPIRNT_firstnameInitial => $"{Employees_first_name_} {Employees_initial_}".Trim();
		public string Employers_Name_ { get => _Employers_Name_?.Truncate(250); set => _Employers_Name_ = value?.Truncate(250); }
		public string Employers_address_1_ { get => _Employers_address_1_?.Truncate(250); set => _Employers_address_1_ = value?.Truncate(250); }
		public string Employers_address_2_ { get => _Employers_address_2_?.Truncate(250); set => _Employers_address_2_ = value?.Truncate(250); }
		public string Employers_city_ { get => _Employers_city_?.Truncate(60); set => _Employers_city_ = value?.Truncate(60); }
		/// <summary>
		/// For state and country fields, the text passes through Truncate first and is only then
		/// upper-cased, so the limit applies to the text as entered. ToUpper follows the current
		/// culture's casing rules, so "ny" becomes "NY".
		/// </summary>
		public string Employers_state_ { get => _Employers_state_?.Truncate(25)?.ToUpper(); set => _Employers_state_ = value?.Truncate(25)?.ToUpper(); }
		public string Employers_country_code_ { get => _Employers_country_code_?.Truncate(100)?.ToUpper(); set => _Employers_country_code_ = value?.Truncate(100)?.ToUpper(); }
		public string Employers_ZIP_code_ { get => _Employers_ZIP_code_?.Truncate(15); set => _Employers_ZIP_code_ = value?.Truncate(15); }
		public string Payers_phone_ { get => _Payers_phone_?.Truncate(25); set => _Payers_phone_ = value?.Truncate(25); }
		public string Payer_email_ { get => _Payer_email_?.Truncate(250); set => _Payer_email_ = value?.Truncate(250); }
		public string Employee_social_number_ { get => _Employee_social_number_?.Truncate(11); set => _Employee_social_number_ = value?.Truncate(11); }
		public string Employees_first_name_ { get => _Employees_first_name_?.Truncate(250); set => _Employees_first_name_ = value?.Truncate(250); }
		public string Employees_initial_ { get => _Employees_initial_?.Truncate(250); set => _Employees_initial_ = value?.Truncate(250); }
		public string Employees_last_name_ { get => _Employees_last_name_?.Truncate(250); set => _Employees_last_name_ = value?.Truncate(250); }
		/// <summary>
		/// The suffix is limited to 25 characters, much shorter than the 250 used for the name
		/// parts around it.
		/// </summary>
		public string Employees_suffix_ { get => _Employees_suffix_?.Truncate(25); set => _Employees_suffix_ = value?.Truncate(25); }
		public string Employees_address_1_ { get => _Employees_address_1_?.Truncate(250); set => _Employees_address_1_ = value?.Truncate(250); }
		public string Employees_address_2_ { get => _Employees_address_2_?.Truncate(250); set => _Employees_address_2_ = value?.Truncate(250); }
		public string Employees_city_ { get => _Employees_city_?.Truncate(60); set => _Employees_city_ = value?.Truncate(60); }
		public string Employees_state_ { get => _Employees_state_?.Truncate(25)?.ToUpper(); set => _Employees_state_ = value?.Truncate(25)?.ToUpper(); }
		public string Employees_country_ { get => _Employees_country_?.Truncate(100)?.ToUpper(); set => _Employees_country_ = value?.Truncate(100)?.ToUpper(); }
		public string Employees_ZIP_code_ { get => _Employees_ZIP_code_?.Truncate(15); set => _Employees_ZIP_code_ = value?.Truncate(15); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		/// <summary>
		/// The recipient email is capped at 50 characters while the payer email allows 250, so the
		/// same address can fit one field and not the other.
		/// </summary>
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(50); set => _Recipient_email_ = value?.Truncate(50); }
		public string Control_number_ { get => _Control_number_?.Truncate(50); set => _Control_number_ = value?.Truncate(50); }
		/// <summary>
		/// Money amounts have no backing field or checks. Null means the box was left empty, and it
		/// is handed to FieldDataDecimal as null.
		/// </summary>
		public decimal? Wages_tips_other_ { get; set; }
		public decimal? Federal_tax_withheld_ { get; set; }
		public decimal? Social_security_wages_ { get; set; }
		public decimal? Social_security_withheld_ { get; set; }
		public decimal? Medicare_wages_tips_ { get; set; }
		public decimal? Medicare_tax_withheld_ { get; set; }
		public decimal? Social_security_tips_ { get; set; }
		public decimal? Allocated_tips_ { get; set; }
		public decimal? Dependent_care_benefits_ { get; set; }
		public decimal? Nonqualified_457_ { get; set; }
		/// <summary>
		/// The box-12 codes are only upper-cased, with no length limit. "dd" is stored and returned
		/// as "DD", but a long entry is kept whole.
		/// </summary>
		public string _12_code_a_ { get => __12_code_a_?.ToUpper(); set => __12_code_a_ = value?.ToUpper(); }
		public decimal? _12_amt_a_ { get; set; }
		public string _12_code_b_ { get => __12_code_b_?.ToUpper(); set => __12_code_b_ = value?.ToUpper(); }
		public decimal? _12_amt_b_ { get; set; }
		public string _12_code_c_ { get => __12_code_c_?.ToUpper(); set => __12_code_c_ = value?.ToUpper(); }
		public decimal? _12_amt_c_ { get; set; }
		public string _12_code_d_ { get => __12_code_d_?.ToUpper(); set => __12_code_d_ = value?.ToUpper(); }
		public decimal? _12_amt_d_ { get; set; }
		/// <summary>
		/// Checkbox values are three-state: null stays distinct from false and reaches
		/// FieldDataBool unchanged.
		/// </summary>
		public bool? Statutory_employee_ { get; set; }
		public bool? Retirement_plan_ { get; set; }
		public bool? Thirdparty_sick_pay_ { get; set; }
		public string Other_a_ { get => _Other_a_?.Truncate(25); set => _Other_a_ = value?.Truncate(25); }
		public decimal? Other_amt_a_ { get; set; }
		public string Other_b_ { get => _Other_b_?.Truncate(25); set => _Other_b_ = value?.Truncate(25); }
		public decimal? Other_amt_b_ { get; set; }
		public string Other_c_ { get => _Other_c_?.Truncate(25); set => _Other_c_ = value?.Truncate(25); }
		public decimal? Other_amt_c_ { get; set; }
		public bool? State_filing_a_ { get; set; }
		/// <summary>
		/// These per-state codes are limited to 2 characters and upper-cased, unlike the 25 allowed
		/// for the employer and employee state. For example, "ca" becomes "CA".
		/// </summary>
		public string StatePayers_state_a1_ { get => _StatePayers_state_a1_?.Truncate(2)?.ToUpper(); set => _StatePayers_state_a1_ = value?.Truncate(2)?.ToUpper(); }
		public string Employers_state_ID_no_a_ { get => _Employers_state_ID_no_a_?.Truncate(20); set => _Employers_state_ID_no_a_ = value?.Truncate(20); }
		public decimal? State_wages_tips_a_ { get; set; }
		public decimal? State_income_tax_a_ { get; set; }
		public decimal? Local_wages_tips_a_ { get; set; }
		public decimal? Local_income_tax_a_ { get; set; }
		public string Locality_name_a_ { get => _Locality_name_a_?.Truncate(15); set => _Locality_name_a_ = value?.Truncate(15); }
		/// <summary>
		/// The b group repeats the a group field for field, with the same limits, giving room for a
		/// second state and locality.
		/// </summary>
		public bool? State_filing_b_ { get; set; }
		public string StatePayers_state_b1_ { get => _StatePayers_state_b1_?.Truncate(2)?.ToUpper(); set => _StatePayers_state_b1_ = value?.Truncate(2)?.ToUpper(); }
		public string Employers_state_ID_no_b_ { get => _Employers_state_ID_no_b_?.Truncate(20); set => _Employers_state_ID_no_b_ = value?.Truncate(20); }
		public decimal? State_wages_tips_b_ { get; set; }
		public decimal? State_income_tax_b_ { get; set; }
		public decimal? Local_wages_tips_b_ { get; set; }
		public decimal? Local_income_tax_b_ { get; set; }
		public string Locality_name_b_ { get => _Locality_name_b_?.Truncate(15); set => _Locality_name_b_ = value?.Truncate(15); }
		/// <summary>
		/// Payer and employer kinds are upper-cased without a length limit, so a value typed in any
		/// casing is stored and read in one casing.
		/// </summary>
		public string Kind_of_Payer_ { get => _Kind_of_Payer_?.ToUpper(); set => _Kind_of_Payer_ = value?.ToUpper(); }
		public string Kind_of_Employer_ { get => _Kind_of_Employer_?.ToUpper(); set => _Kind_of_Employer_ = value?.ToUpper(); }
		public bool? Terminating_Business_ { get; set; }
		public bool? Void_ { get; set; }
		/// <summary>
		/// Built on every read from the getters, so its parts are already limited and upper-cased.
		/// There is no setter and nothing is cached, so changing Employers_city_ changes this line
		/// immediately. A new formatter per read keeps one read from affecting another.
		/// </summary>
		public string Employers_City_State_Zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = Employers_city_;
				CSZC.State = Employers_state_;
				CSZC.Zip = Employers_ZIP_code_;
				CSZC.Country = Employers_country_code_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// Built the same way as the employer line, with Employees_country_ as the country. The
		/// constructor's "US" default therefore feeds into this line unless it is replaced.
		/// </summary>
		public string Employees_City_State_Zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.City = Employees_city_;
				CSZC.State = Employees_state_;
				CSZC.Zip = Employees_ZIP_code_;
				CSZC.Country = Employees_country_;
				return CSZC.Format();
			}
		}

		/// <summary>
		/// Each name is the property name plus "#", which must match the printable form's field
		/// names. The FieldData type follows the property type.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			// The list order follows the statements below, not the property declarations. Each
			// value is read through its getter, so stored text is normalized once more and the two
			// computed lines are rebuilt here.
			List<FieldData> FieldDatas = new List<FieldData>();
			// Field keys come from nameof, so renaming a property also renames its key, and the
			// printable form's matching field must be renamed with it. The key here is
			// "Employer_ID_number_#".
			FieldDatas.Add(new FieldDataString { Name = nameof(Employer_ID_number_) + "#", Value = Employer_ID_number_ });
			// The combined first name and initial comes second, ahead of the separate first-name
			// and initial entries further down. With first name "Ann" and no initial, the
			// interpolation gives "Ann " and Trim leaves "Ann". With both missing, it yields an
			// empty string rather than null.
			FieldDatas.Add(new FieldDataString { Name = nameof(RECIPIRNT_firstnameInitial) + "#", Value = RECIPIRNT_firstnameInitial });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_Name_) + "#", Value = Employers_Name_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_address_1_) + "#", Value = Employers_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_address_2_) + "#", Value = Employers_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_city_) + "#", Value = Employers_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_state_) + "#", Value = Employers_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_country_code_) + "#", Value = Employers_country_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_ZIP_code_) + "#", Value = Employers_ZIP_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Payers_phone_) + "#", Value = Payers_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Payer_email_) + "#", Value = Payer_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employee_social_number_) + "#", Value = Employee_social_number_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_first_name_) + "#", Value = Employees_first_name_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_initial_) + "#", Value = Employees_initial_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_last_name_) + "#", Value = Employees_last_name_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_suffix_) + "#", Value = Employees_suffix_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_address_1_) + "#", Value = Employees_address_1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_address_2_) + "#", Value = Employees_address_2_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_city_) + "#", Value = Employees_city_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_state_) + "#", Value = Employees_state_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_country_) + "#", Value = Employees_country_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_ZIP_code_) + "#", Value = Employees_ZIP_code_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_phone_) + "#", Value = Recipient_phone_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Recipient_email_) + "#", Value = Recipient_email_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Control_number_) + "#", Value = Control_number_ });
			// Decimal properties map to FieldDataDecimal, and the bool? properties further down
			// map to FieldDataBool. Both keep the nullable value, so an unfilled box stays
			// distinguishable from zero or false.
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Wages_tips_other_) + "#", Value = Wages_tips_other_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Federal_tax_withheld_) + "#", Value = Federal_tax_withheld_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Social_security_wages_) + "#", Value = Social_security_wages_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Social_security_withheld_) + "#", Value = Social_security_withheld_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Medicare_wages_tips_) + "#", Value = Medicare_wages_tips_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Medicare_tax_withheld_) + "#", Value = Medicare_tax_withheld_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Social_security_tips_) + "#", Value = Social_security_tips_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Allocated_tips_) + "#", Value = Allocated_tips_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Dependent_care_benefits_) + "#", Value = Dependent_care_benefits_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Nonqualified_457_) + "#", Value = Nonqualified_457_ });
			// A leading underscore in the property name carries into the key, giving
			// "_12_code_a_#". Each code entry is followed by its amount, so codes and amounts
			// alternate from a through d.
			FieldDatas.Add(new FieldDataString { Name = nameof(_12_code_a_) + "#", Value = _12_code_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(_12_amt_a_) + "#", Value = _12_amt_a_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(_12_code_b_) + "#", Value = _12_code_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(_12_amt_b_) + "#", Value = _12_amt_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(_12_code_c_) + "#", Value = _12_code_c_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(_12_amt_c_) + "#", Value = _12_amt_c_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(_12_code_d_) + "#", Value = _12_code_d_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(_12_amt_d_) + "#", Value = _12_amt_d_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Statutory_employee_) + "#", Value = Statutory_employee_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Retirement_plan_) + "#", Value = Retirement_plan_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Thirdparty_sick_pay_) + "#", Value = Thirdparty_sick_pay_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Other_a_) + "#", Value = Other_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Other_amt_a_) + "#", Value = Other_amt_a_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Other_b_) + "#", Value = Other_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Other_amt_b_) + "#", Value = Other_amt_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Other_c_) + "#", Value = Other_c_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Other_amt_c_) + "#", Value = Other_amt_c_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(State_filing_a_) + "#", Value = State_filing_a_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_a1_) + "#", Value = StatePayers_state_a1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_state_ID_no_a_) + "#", Value = Employers_state_ID_no_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_wages_tips_a_) + "#", Value = State_wages_tips_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_income_tax_a_) + "#", Value = State_income_tax_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Local_wages_tips_a_) + "#", Value = Local_wages_tips_a_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Local_income_tax_a_) + "#", Value = Local_income_tax_a_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Locality_name_a_) + "#", Value = Locality_name_a_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(State_filing_b_) + "#", Value = State_filing_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(StatePayers_state_b1_) + "#", Value = StatePayers_state_b1_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_state_ID_no_b_) + "#", Value = Employers_state_ID_no_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_wages_tips_b_) + "#", Value = State_wages_tips_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(State_income_tax_b_) + "#", Value = State_income_tax_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Local_wages_tips_b_) + "#", Value = Local_wages_tips_b_ });
			FieldDatas.Add(new FieldDataDecimal { Name = nameof(Local_income_tax_b_) + "#", Value = Local_income_tax_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Locality_name_b_) + "#", Value = Locality_name_b_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Kind_of_Payer_) + "#", Value = Kind_of_Payer_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Kind_of_Employer_) + "#", Value = Kind_of_Employer_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Terminating_Business_) + "#", Value = Terminating_Business_ });
			FieldDatas.Add(new FieldDataBool { Name = nameof(Void_) + "#", Value = Void_ });
			// The two computed city-state-zip lines are added last, after the separate city,
			// state, ZIP and country entries they are built from, so the form receives both the
			// parts and the combined lines.
			FieldDatas.Add(new FieldDataString { Name = nameof(Employers_City_State_Zip_) + "#", Value = Employers_City_State_Zip_ });
			FieldDatas.Add(new FieldDataString { Name = nameof(Employees_City_State_Zip_) + "#", Value = Employees_City_State_Zip_ });
			return FieldDatas;
		}

		/// <summary>
		/// Shared by every instance and never filled, so StateFilingList has nothing to copy.
		/// Static initialization runs before first use, so the method above can read this field
		/// even though it is declared below.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
