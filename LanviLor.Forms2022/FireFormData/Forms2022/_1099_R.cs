/*
 * Holds one 1099-R form record as nullable properties, checks it against payer, recipient and box
 * rules, and flattens it into typed name/value entries. String properties pass through Truncate on
 * both set and get, and state and country codes are also upper-cased. The payer and recipient
 * interfaces are explicit wrappers over those same properties. Validate clears the shared
 * _formErrors list and runs PayerValidation, RecipientValidation and FormValidation, each of which
 * appends failures through ValidateTrue. It then groups the failures by property name into a
 * JSON-style string returned in a ValidationResult. ToFieldData separately emits every box under
 * its property name followed by '#'.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using DorbeVo;
using DorbeVo.Forms2022;
using LanviLor;
using FireFormValidations;
using System.ComponentModel;

namespace FireFormData.Forms2022
{
	/// <summary>
	/// The attributes tag the type with a form year and a form type string and name
	/// _1099_R_DatabaseOperations as its data-operation class. DataObject is the
	/// System.ComponentModel marker for classes offered to data-binding tools.
	/// </summary>
	[FormYear(2022), FormType("1099-R"), DataObject, DataOperationClass(typeof(_1099_R_DatabaseOperations))]
	public class _1099_R : I_1099_R, IId, IFormValidation, IFireFormPayer, IFireFormRecipient
	{
		/// <summary>
		/// Copies StateFiling, which is a zero-length readonly array, so every call returns a new
		/// empty list the caller can change without affecting the static field.
		/// </summary>
		public List<string> StateFilingList() { return new List<string>(StateFiling); }

		/// <summary>
		/// Backing stores for the string properties below. Each property runs the value through
		/// Truncate with its own limit on both set and get, and the ?. operators keep a null value
		/// null instead of calling Truncate on it.
		/// </summary>
		private string _PAYERS_TIN_, _PAYERS_name_1_, _PAYERS_street_address_1_, _PAYERS_street_address_2_, _PAYERS_city_, _PAYERS_state_, _PAYERS_country_, _PAYERS_postal_code_, _PAYERS_telephone_no_, _Payers_email_, _RECIPIENTS_TIN_, _RECIPIENTS_first_name_, _RECIPIENTS_last_name_, _RECIPIENTS_street_address_1_, _RECIPIENTS_street_address_2_, _RECIPIENTS_city_, _RECIPIENTS_state_, _RECIPIENTS_country_, _RECIPIENTS_ZIP_, _Recipient_phone_, _Recipient_email_, _Distribution_codes1_, _State_ID_a_, _State_No_a_, _State_ID_b_, _State_No_b_, _name_of_locality_a_, _name_of_locality_b_, _Account_number_;
		/// <summary>
		/// Shared by every validation helper. Validate clears it first, then Payer_States,
		/// PayerValidation, RecipientValidation and FormValidation append to it. Only entries whose
		/// IsValid is false are read back when the result string is built.
		/// </summary>
		private List<ValidatorResult> _formErrors = new List<ValidatorResult>();
		/// <summary>
		/// Property names of the payer section. Validate refills this set on each call, and the
		/// HashSet drops the repeats. Validate uses it to decide whether a failing field turns
		/// isPayerValid false. The set is empty until Validate first runs.
		/// </summary>
		private readonly HashSet<string> _payerFields = new HashSet<string>();
		/// <summary>
		/// Recipient property names, filled the same way. They drive the isRecipientValid entry in
		/// the result string, and none of them overlaps a payer name.
		/// </summary>
		private readonly HashSet<string> _recipientFields = new HashSet<string>();

		/// <summary>
		/// Starts both countries as US. A new form therefore meets the payer rule that accepts only
		/// US, and the recipient state and ZIP formats are checked against the US rules until the
		/// country changes.
		/// </summary>
		public _1099_R()
		{
			PAYERS_country_ = "US";
			RECIPIENTS_country_ = "US";
		}

		/// <summary>
		/// Carried into the ValidationResult that Validate returns. ToFieldData does not emit it.
		/// </summary>
		public long Id { get; set; }
		/// <summary>
		/// Truncate with limit 11 is applied on set and again on get, and a null assignment stays
		/// null. The string properties that follow use the same pattern with their own limits.
		/// </summary>
		public string PAYERS_TIN_ { get => _PAYERS_TIN_?.Truncate(11); set => _PAYERS_TIN_ = value?.Truncate(11); }
		public string PAYERS_name_1_ { get => _PAYERS_name_1_?.Truncate(250); set => _PAYERS_name_1_ = value?.Truncate(250); }
		public string PAYERS_street_address_1_ { get => _PAYERS_street_address_1_?.Truncate(250); set => _PAYERS_street_address_1_ = value?.Truncate(250); }
		public string PAYERS_street_address_2_ { get => _PAYERS_street_address_2_?.Truncate(250); set => _PAYERS_street_address_2_ = value?.Truncate(250); }
		public string PAYERS_city_ { get => _PAYERS_city_?.Truncate(60); set => _PAYERS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Upper-cased on both set and get, so 'tx' is stored and returned as 'TX' and then matches
		/// the upper-case code list in PayerValidation.
		/// </summary>
		public string PAYERS_state_ { get => _PAYERS_state_?.Truncate(25)?.ToUpper(); set => _PAYERS_state_ = value?.Truncate(25)?.ToUpper(); }
		/// <summary>
		/// Upper-casing means a country typed as 'us' becomes 'US'. That is the form the ^(US)$
		/// pattern in PayerValidation compares against.
		/// </summary>
		public string PAYERS_country_ { get => _PAYERS_country_?.Truncate(100)?.ToUpper(); set => _PAYERS_country_ = value?.Truncate(100)?.ToUpper(); }
		/// <summary>
		/// PayerValidation always checks this for 5 digits, 9 digits or 5-4 digits, because the
		/// payer country itself must be US.
		/// </summary>
		public string PAYERS_postal_code_ { get => _PAYERS_postal_code_?.Truncate(15); set => _PAYERS_postal_code_ = value?.Truncate(15); }
		public string PAYERS_telephone_no_ { get => _PAYERS_telephone_no_?.Truncate(25); set => _PAYERS_telephone_no_ = value?.Truncate(25); }
		public string Payers_email_ { get => _Payers_email_?.Truncate(250); set => _Payers_email_ = value?.Truncate(250); }
		public string RECIPIENTS_TIN_ { get => _RECIPIENTS_TIN_?.Truncate(11); set => _RECIPIENTS_TIN_ = value?.Truncate(11); }
		/// <summary>
		/// Optional, but its characters are checked when present. The last name is the required
		/// recipient name.
		/// </summary>
		public string RECIPIENTS_first_name_ { get => _RECIPIENTS_first_name_?.Truncate(250); set => _RECIPIENTS_first_name_ = value?.Truncate(250); }
		public string RECIPIENTS_last_name_ { get => _RECIPIENTS_last_name_?.Truncate(250); set => _RECIPIENTS_last_name_ = value?.Truncate(250); }
		public string RECIPIENTS_street_address_1_ { get => _RECIPIENTS_street_address_1_?.Truncate(250); set => _RECIPIENTS_street_address_1_ = value?.Truncate(250); }
		public string RECIPIENTS_street_address_2_ { get => _RECIPIENTS_street_address_2_?.Truncate(250); set => _RECIPIENTS_street_address_2_ = value?.Truncate(250); }
		public string RECIPIENTS_city_ { get => _RECIPIENTS_city_?.Truncate(60); set => _RECIPIENTS_city_ = value?.Truncate(60); }
		/// <summary>
		/// Upper-cased like the payer state. It is always required, but it is checked against the
		/// state code list only when the recipient country equals US.
		/// </summary>
		public string RECIPIENTS_state_ { get => _RECIPIENTS_state_?.Truncate(25)?.ToUpper(); set => _RECIPIENTS_state_ = value?.Truncate(25)?.ToUpper(); }
		public string RECIPIENTS_country_ { get => _RECIPIENTS_country_?.Truncate(100)?.ToUpper(); set => _RECIPIENTS_country_ = value?.Truncate(100)?.ToUpper(); }
		/// <summary>
		/// Required for every recipient. Its 5, 9 or 5-4 digit format is checked only when the
		/// recipient country equals US, so a foreign postal code may hold any text up to the
		/// Truncate limit.
		/// </summary>
		public string RECIPIENTS_ZIP_ { get => _RECIPIENTS_ZIP_?.Truncate(15); set => _RECIPIENTS_ZIP_ = value?.Truncate(15); }
		public string Recipient_phone_ { get => _Recipient_phone_?.Truncate(25); set => _Recipient_phone_ = value?.Truncate(25); }
		public string Recipient_email_ { get => _Recipient_email_?.Truncate(250); set => _Recipient_email_ = value?.Truncate(250); }
		/// <summary>
		/// Box 1. FormValidation requires a value here (zero is allowed) and compares Box 2a and
		/// Box 3 against it. When it is zero, every other amount must be blank or zero.
		/// </summary>
		public decimal? Gross_distribution_ { get; set; }
		/// <summary>
		/// Box 2a. FormValidation ties it to Box 1, Box 3, the Box 2b flag and the IRA/SEP/SIMPLE
		/// flag.
		/// </summary>
		public decimal? Taxable_amount_ { get; set; }
		/// <summary>
		/// Box 2b flag. FormValidation requires either this flag to be true or Box 2a to hold a
		/// value.
		/// </summary>
		public bool? Taxable_amount_notDetermined_ { get; set; }
		public bool? Total_distribution_ { get; set; }
		/// <summary>
		/// Box 3. It must not exceed Box 2a or Box 1, and it needs Box 2a present when it is set.
		/// </summary>
		public decimal? Capital_gain_ { get; set; }
		public decimal? Federal_income_ { get; set; }
		/// <summary>
		/// Box 5. FormValidation requires it whenever Box 11 holds a year.
		/// </summary>
		public decimal? Employee_contributions_ { get; set; }
		public decimal? Net_unrealized_appreciation_ { get; set; }
		/// <summary>
		/// FormValidation raises an error when the code is blank. Otherwise the code must be 1 or 2
		/// characters, case-insensitive, drawn from digits 1–9 and letters a–h, j–n, p–u and w.
		/// Example: '7' and 'g4' pass, while '0', 'I' and 'X' fail.
		/// </summary>
		public string Distribution_codes1_ { get => _Distribution_codes1_?.Truncate(2); set => _Distribution_codes1_ = value?.Truncate(2); }
		/// <summary>
		/// When true, FormValidation requires Box 2a to be greater than 0. When false while Box 2b
		/// is checked, a positive Box 2a is reported instead.
		/// </summary>
		public bool? IRA_SEP_Simple_ { get; set; }
		public decimal? Other_ { get; set; }
		/// <summary>
		/// Box 8 percentage held as an int. The 1–2 digit pattern in FormValidation accepts 0
		/// through 99; 100 or a negative value fails.
		/// </summary>
		public int? Other_percentage_ { get; set; }
		/// <summary>
		/// Box 9a percentage, under the same 0 through 99 rule as Box 8.
		/// </summary>
		public int? Percentage_of_distribution_ { get; set; }
		public decimal? Total_employee_contributions_ { get; set; }
		public decimal? Amt_allocable_IRR_ { get; set; }
		/// <summary>
		/// Box 11 year. FormValidation accepts 1900 through 3000 inclusive and then requires Box 5.
		/// ToFieldData emits it under a name without the leading underscore.
		/// </summary>
		public int? _1styear_desig_RothContrib_ { get; set; }
		/// <summary>
		/// When true, FormValidation requires Account_number_ and reports a missing number under
		/// both fields.
		/// </summary>
		public bool? FATCA_filiing_requirement_ { get; set; }
		public DateTime? Date_of_PMT_ { get; set; }
		/// <summary>
		/// State row a. Once this tax-withheld value is entered, the state ID, the state number and
		/// a non-zero state distribution for the same row become required.
		/// </summary>
		public decimal? State_tax_withheld_a_ { get; set; }
		public string State_ID_a_ { get => _State_ID_a_?.Truncate(2); set => _State_ID_a_ = value?.Truncate(2); }
		/// <summary>
		/// FormValidation rejects any whitespace in this value.
		/// </summary>
		public string State_No_a_ { get => _State_No_a_?.Truncate(20); set => _State_No_a_ = value?.Truncate(20); }
		public decimal? State_distribution_a_ { get; set; }
		public decimal? State_tax_withheld_b_ { get; set; }
		public string State_ID_b_ { get => _State_ID_b_?.Truncate(2); set => _State_ID_b_ = value?.Truncate(2); }
		public string State_No_b_ { get => _State_No_b_?.Truncate(20); set => _State_No_b_ = value?.Truncate(20); }
		public decimal? State_distribution_b_ { get; set; }
		/// <summary>
		/// Local row a. Once this tax-withheld value is entered, name_of_locality_a_ and a non-zero
		/// local_distribution_a_ become required.
		/// </summary>
		public decimal? Local_tax_withheld_a_ { get; set; }
		public string name_of_locality_a_ { get => _name_of_locality_a_?.Truncate(20); set => _name_of_locality_a_ = value?.Truncate(20); }
		public decimal? local_distribution_a_ { get; set; }
		public decimal? Local_tax_withheld_b_ { get; set; }
		public string name_of_locality_b_ { get => _name_of_locality_b_?.Truncate(20); set => _name_of_locality_b_ = value?.Truncate(20); }
		public decimal? local_distribution_b_ { get; set; }
		/// <summary>
		/// Required by FormValidation only when the FATCA flag is true.
		/// </summary>
		public string Account_number_ { get => _Account_number_?.Truncate(20); set => _Account_number_ = value?.Truncate(20); }
		/// <summary>
		/// Computed on every read, with no stored value or setter. It feeds the payer city, state,
		/// postal code and country into a new CityStateZipCountryFormatter and returns its Format
		/// result. Those values have already been truncated and upper-cased by their getters.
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
		/// The same combined line for the recipient, with RECIPIENTS_ZIP_ as the postal code. The
		/// four properties are assigned in a different order than in the payer version, but all are
		/// set before Format is called.
		/// </summary>
		public string RECIPIENTS_city_state_country_zip_ {
			get {
				CityStateZipCountryFormatter CSZC = new CityStateZipCountryFormatter();
				CSZC.Country = RECIPIENTS_country_;
				CSZC.Zip = RECIPIENTS_ZIP_;
				CSZC.State = RECIPIENTS_state_;
				CSZC.City = RECIPIENTS_city_;
				return CSZC.Format();
			}
		}
		/// <summary>
		/// CORRECTED_ and VOID_ are emitted by ToFieldData as boolean entries; no validation rule
		/// here reads them.
		/// </summary>
		public bool? CORRECTED_ { get; set; }
		public bool? VOID_ { get; set; }

		/// <summary>
		/// The explicit interface members forward to the form properties. A value set through
		/// IFireFormPayer therefore gets the same truncation and upper-casing as a direct set.
		/// </summary>
		string IFireFormPayer.TinNumber { get => PAYERS_TIN_; set => PAYERS_TIN_ = value; }
		string IFireFormPayer.Name { get => PAYERS_name_1_; set => PAYERS_name_1_ = value; }
		string IFireFormPayer.StreetAddress { get => PAYERS_street_address_1_; set => PAYERS_street_address_1_ = value; }
		string IFireFormPayer.StreetAddress2 { get => PAYERS_street_address_2_; set => PAYERS_street_address_2_ = value; }
		string IFireFormPayer.City { get => PAYERS_city_; set => PAYERS_city_ = value; }
		string IFireFormPayer.State { get => PAYERS_state_; set => PAYERS_state_ = value; }
		string IFireFormPayer.Country { get => PAYERS_country_; set => PAYERS_country_ = value; }
		string IFireFormPayer.PostalCode { get => PAYERS_postal_code_; set => PAYERS_postal_code_ = value; }
		string IFireFormPayer.PhoneNumber { get => PAYERS_telephone_no_; set => PAYERS_telephone_no_ = value; }
		string IFireFormPayer.Email { get => Payers_email_; set => Payers_email_ = value; }

		/// <summary>
		/// The recipient interface forwards the same way. Its PostalCode maps to RECIPIENTS_ZIP_
		/// and PhoneNumber maps to Recipient_phone_.
		/// </summary>
		string IFireFormRecipient.TinNumber { get => RECIPIENTS_TIN_; set => RECIPIENTS_TIN_ = value; }
		string IFireFormRecipient.FirstName { get => RECIPIENTS_first_name_; set => RECIPIENTS_first_name_ = value; }
		string IFireFormRecipient.LastName { get => RECIPIENTS_last_name_; set => RECIPIENTS_last_name_ = value; }
		string IFireFormRecipient.StreetAddress1 { get => RECIPIENTS_street_address_1_; set => RECIPIENTS_street_address_1_ = value; }
		string IFireFormRecipient.StreetAddress2 { get => RECIPIENTS_street_address_2_; set => RECIPIENTS_street_address_2_ = value; }
		string IFireFormRecipient.City { get => RECIPIENTS_city_; set => RECIPIENTS_city_ = value; }
		string IFireFormRecipient.State { get => RECIPIENTS_state_; set => RECIPIENTS_state_ = value; }
		string IFireFormRecipient.Country { get => RECIPIENTS_country_; set => RECIPIENTS_country_ = value; }
		string IFireFormRecipient.PostalCode { get => RECIPIENTS_ZIP_; set => RECIPIENTS_ZIP_ = value; }
		string IFireFormRecipient.PhoneNumber { get => Recipient_phone_; set => Recipient_phone_ = value; }
		string IFireFormRecipient.Email { get => Recipient_email_; set => Recipient_email_ = value; }
		/// <summary>
		/// The form has no middle name or suffix field, so reads return an empty string and writes
		/// are discarded.
		/// </summary>
		string IFireFormRecipient.MiddleName { get => ""; set {  } }
		string IFireFormRecipient.Suffix { get => ""; set {  } }

		/// <summary>
		/// Turns an IFireFormPayer member name back into the property name. Errors from
		/// PayerValidation are then keyed the same way as _payerFields and ToFieldData. Example:
		/// nameof(payer.TinNumber) is "TinNumber", which maps to "PAYERS_TIN_".
		/// </summary>
		private string PayerToField(string payerFieldName)
		{
			switch (payerFieldName)
			{
				case nameof(IFireFormPayer.TinNumber):
					return "PAYERS_TIN_";
				case nameof(IFireFormPayer.Name):
					return "PAYERS_name_1_";
				case nameof(IFireFormPayer.StreetAddress):
					return "PAYERS_street_address_1_";
				case nameof(IFireFormPayer.StreetAddress2):
					return "PAYERS_street_address_2_";
				case nameof(IFireFormPayer.City):
					return "PAYERS_city_";
				case nameof(IFireFormPayer.State):
					return "PAYERS_state_";
				case nameof(IFireFormPayer.Country):
					return "PAYERS_country_";
				case nameof(IFireFormPayer.PostalCode):
					return "PAYERS_postal_code_";
				case nameof(IFireFormPayer.PhoneNumber):
					return "PAYERS_telephone_no_";
				case nameof(IFireFormPayer.Email):
					return "Payers_email_";
			}
			// Fallback for any name outside the ten payer members listed above.
			return "";
		}

		/// <summary>
		/// Same mapping for recipient members. MiddleName and Suffix have no case here and fall
		/// through to the empty string.
		/// </summary>
		private string RecipientToField(string recipientFieldName)
		{
			switch (recipientFieldName)
			{
				case nameof(IFireFormRecipient.TinNumber):
					return "RECIPIENTS_TIN_";
				case nameof(IFireFormRecipient.FirstName):
					return "RECIPIENTS_first_name_";
				case nameof(IFireFormRecipient.LastName):
					return "RECIPIENTS_last_name_";
				case nameof(IFireFormRecipient.StreetAddress1):
					return "RECIPIENTS_street_address_1_";
				case nameof(IFireFormRecipient.StreetAddress2):
					return "RECIPIENTS_street_address_2_";
				case nameof(IFireFormRecipient.City):
					return "RECIPIENTS_city_";
				case nameof(IFireFormRecipient.State):
					return "RECIPIENTS_state_";
				case nameof(IFireFormRecipient.Country):
					return "RECIPIENTS_country_";
				case nameof(IFireFormRecipient.PostalCode):
					return "RECIPIENTS_ZIP_";
				case nameof(IFireFormRecipient.PhoneNumber):
					return "Recipient_phone_";
				case nameof(IFireFormRecipient.Email):
					return "Recipient_email_";
			}
			return "";
		}

		/// <summary>
		/// Runs every rule and packs the failures into one string shaped like a JSON object. Each
		/// failing property maps to its distinct messages joined by '|'. The isPayerValid and
		/// isRecipientValid entries appear only when false, and a 'form' entry lists every distinct
		/// message. Example: if only PAYERS_TIN_ fails as required, valid is false and the string
		/// is { "PAYERS_TIN_":"This field is required.", "isPayerValid":"false", "form":"This field
		/// is required." }.
		/// </summary>
		public ValidationResult Validate()
		{
			// Clearing first keeps failures from an earlier call out of this result, since the
			// list lives on the instance.
			_formErrors.Clear();


			// These names are exactly what PayerToField returns, which lets a payer failure be
			// matched against the set further down.
			_payerFields.Add("PAYERS_TIN_");
			_payerFields.Add("PAYERS_name_1_");
			_payerFields.Add("PAYERS_street_address_1_");
			_payerFields.Add("PAYERS_street_address_2_");
			_payerFields.Add("PAYERS_city_");
			// Payer_States adds its ValidatorResult straight to the list, whether valid or not.
			// Only a result with IsValid false survives the grouping. The same field can also pick
			// up PayerValidation's own state messages.
			_formErrors.Add(Validators.Payer_States(PAYERS_state_, "PAYERS_state_"));
			_payerFields.Add("PAYERS_state_");
			_payerFields.Add("PAYERS_country_");
			_payerFields.Add("PAYERS_postal_code_");
			_payerFields.Add("PAYERS_telephone_no_");
			_payerFields.Add("Payers_email_");

			_recipientFields.Add("RECIPIENTS_TIN_");
			_recipientFields.Add("RECIPIENTS_first_name_");
			_recipientFields.Add("RECIPIENTS_last_name_");
			_recipientFields.Add("RECIPIENTS_street_address_1_");
			_recipientFields.Add("RECIPIENTS_street_address_2_");
			_recipientFields.Add("RECIPIENTS_city_");
			_recipientFields.Add("RECIPIENTS_state_");
			_recipientFields.Add("RECIPIENTS_country_");
			_recipientFields.Add("RECIPIENTS_ZIP_");
			_recipientFields.Add("Recipient_phone_");
			_recipientFields.Add("Recipient_email_");

			// This class implements both interfaces. Running the checks through the interface lets
			// the shared rules use the interface member names, which PayerToField and
			// RecipientToField map back.
			IFireFormPayer payer = this;
			if (payer != null)
			{
				// Rules run payer, then recipient, then box-level. GroupBy keeps each field in the
				// order of its first failure, so this sequence sets the key order of the result
				// string.
				PayerValidation(payer);
			}

			IFireFormRecipient recipient = this;
			if (recipient != null)
			{
				RecipientValidation(recipient);
			}


			FormValidation();


			// valid turns false on any failing field. The two section flags turn false only for
			// fields in _payerFields or _recipientFields, so a box-level failure such as
			// Gross_distribution_ leaves both flags true.
			bool valid = true;
			bool isPayerValid = true;
			bool isRecipientValid = true;

			List<string> errors = new List<string>();
			// Every distinct failing message across all fields, used for the trailing 'form'
			// entry.
			HashSet<string> formErrors = new HashSet<string>();

			// Keeps only failing results and groups them by field name. A multi-field rule such as
			// the FATCA one therefore appears under both FATCA_filiing_requirement_ and
			// Account_number_.
			var resultPairs = from q in _formErrors
							  where q.IsValid == false
							  group q by q.Field
				  into g
							  select new { g.Key, validators = g.ToList() };

			foreach (var result in resultPairs)
			{
				valid = false;
				List<string> msgs = new List<string>();
				// Distinct relies on ValidatorResult equality, and msgs.Contains also removes
				// repeats by message text. The Box 1 zero rule can report under
				// Gross_distribution_ up to sixteen times, yet its message is listed once.
				foreach (var msg in result.validators.Distinct())
				{
					if (msgs.Contains(msg.Message) == false)
						msgs.Add(msg.Message);

					formErrors.Add(msg.Message);
				}

				// Box 1 = 0 with Box 2a = 50 puts both the Box 1 zero message and the Box
				// 2a-versus-Box 1 message under Gross_distribution_, joined here by '|'.
				string joinErrors = string.Join("|", msgs);

				// The payer and recipient sets share no names, so one failing field can flip at
				// most one of the two section flags.
				if (_payerFields.Contains(result.Key) == true)
					isPayerValid = false;

				if (_recipientFields.Contains(result.Key) == true)
					isRecipientValid = false;

				// Produces "field":"msg1|msg2". The entries are joined with ', ' and wrapped in
				// braces further down.
				errors.Add($@"""{result.Key}"":""{joinErrors}""");
			}

			// The section flags are written as the text "false" and only when false. A passing
			// section adds no entry at all.
			if (isPayerValid == false)
				errors.Add($@"""{nameof(isPayerValid)}"":""{isPayerValid.ToString().ToLower()}""");

			if (isRecipientValid == false)
				errors.Add($@"""{nameof(isRecipientValid)}"":""{isRecipientValid.ToString().ToLower()}""");

			string joinFormErrors = string.Join("|", formErrors);
			// The form entry is added only when at least one message failed.
			if (joinFormErrors.Length > 0)
				errors.Add($@"""form"":""{joinFormErrors}""");

			// Doubled braces in the interpolated string emit literal { and }, giving "{ a, b }".
			// With no entries the string is "{  }".
			string jsonErrors = $"{{ {string.Join(", ", errors)} }}";

			return new ValidationResult(Id, valid, jsonErrors);
		}
		/// <summary>
		/// Box-level rules. Each condition describes the failure case, and ValidateTrue raises its
		/// message on every field it names. All rules run in order with no early exit, so one bad
		/// value can raise several messages on different fields.
		/// </summary>
		private void FormValidation()
		{



			// Boxes 1 - 9b, 10, 14, 16, 17, and 19 must be limited to 12 numeric characters
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Gross_distribution_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 1.", nameof(Gross_distribution_));
			// A 12-character rule fires only when the amount text passes the plain amount pattern
			// but fails the second pattern, which allows at most 10 digits before an optional 1–2
			// digit fraction. Example: 12345678901.5 has 11 integer digits, so it passes the first
			// pattern, fails the second and raises the message. 1234567890.55 passes both and is
			// accepted.
			ValidateTrue(!Taxable_amount_.IsEmpty() && Taxable_amount_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Taxable_amount_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 2a.", nameof(Taxable_amount_));
			ValidateTrue(!Capital_gain_.IsEmpty() && Capital_gain_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Capital_gain_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 3.", nameof(Capital_gain_));
			ValidateTrue(!Federal_income_.IsEmpty() && Federal_income_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Federal_income_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 4.", nameof(Federal_income_));
			ValidateTrue(!Employee_contributions_.IsEmpty() && Employee_contributions_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Employee_contributions_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 5.", nameof(Employee_contributions_));
			ValidateTrue(!Net_unrealized_appreciation_.IsEmpty() && Net_unrealized_appreciation_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Net_unrealized_appreciation_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 6.", nameof(Net_unrealized_appreciation_));
			ValidateTrue(!Other_.IsEmpty() && Other_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Other_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 8.", nameof(Other_));
			ValidateTrue(!Total_employee_contributions_.IsEmpty() && Total_employee_contributions_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Total_employee_contributions_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 9b.", nameof(Total_employee_contributions_));
			ValidateTrue(!Amt_allocable_IRR_.IsEmpty() && Amt_allocable_IRR_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Amt_allocable_IRR_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 10.", nameof(Amt_allocable_IRR_));
			// Rows a and b share box labels, so the Box 14, 16, 17 and 19 messages are identical
			// for both rows. Only the field name each is keyed under tells them apart.
			ValidateTrue(!State_tax_withheld_a_.IsEmpty() && State_tax_withheld_a_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !State_tax_withheld_a_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 14.", nameof(State_tax_withheld_a_));
			ValidateTrue(!State_distribution_a_.IsEmpty() && State_distribution_a_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !State_distribution_a_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 16.", nameof(State_distribution_a_));
			ValidateTrue(!Local_tax_withheld_a_.IsEmpty() && Local_tax_withheld_a_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Local_tax_withheld_a_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 17.", nameof(Local_tax_withheld_a_));
			ValidateTrue(!local_distribution_a_.IsEmpty() && local_distribution_a_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !local_distribution_a_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 19.", nameof(local_distribution_a_));
			ValidateTrue(!State_tax_withheld_b_.IsEmpty() && State_tax_withheld_b_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !State_tax_withheld_b_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 14.", nameof(State_tax_withheld_b_));
			ValidateTrue(!State_distribution_b_.IsEmpty() && State_distribution_b_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !State_distribution_b_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 16.", nameof(State_distribution_b_));
			ValidateTrue(!Local_tax_withheld_b_.IsEmpty() && Local_tax_withheld_b_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !Local_tax_withheld_b_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 17.", nameof(Local_tax_withheld_b_));
			ValidateTrue(!local_distribution_b_.IsEmpty() && local_distribution_b_.IsMatch(@"^\d+(\.?\d{1,2})?$") && !local_distribution_b_.IsMatch(@"^-?([0-9]{1,10}[.][0-9]{1,2}|[0-9]{1,10}|^$)$"), "You can only enter up to 12 numeric characters in Box 19.", nameof(local_distribution_b_));

			// Amounts must be valid
			ValidateTrue(!Gross_distribution_.IsEmpty() && !Gross_distribution_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Gross_distribution_));
			// The valid-amount rule fires when the text fails ^\d+(\.?\d{1,2})?$. A minus sign, as
			// in -5, or three decimals, as in 1.234, is rejected, while 100 and 100.5 pass. It
			// never fires together with the 12-character rule for the same field, since that rule
			// needs this pattern to match.
			ValidateTrue(!Taxable_amount_.IsEmpty() && !Taxable_amount_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Taxable_amount_));
			ValidateTrue(!Capital_gain_.IsEmpty() && !Capital_gain_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Capital_gain_));
			ValidateTrue(!Federal_income_.IsEmpty() && !Federal_income_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Federal_income_));
			ValidateTrue(!Employee_contributions_.IsEmpty() && !Employee_contributions_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Employee_contributions_));
			ValidateTrue(!Net_unrealized_appreciation_.IsEmpty() && !Net_unrealized_appreciation_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Net_unrealized_appreciation_));
			ValidateTrue(!Other_.IsEmpty() && !Other_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Other_));
			ValidateTrue(!Total_employee_contributions_.IsEmpty() && !Total_employee_contributions_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Total_employee_contributions_));
			ValidateTrue(!Amt_allocable_IRR_.IsEmpty() && !Amt_allocable_IRR_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Amt_allocable_IRR_));
			ValidateTrue(!State_tax_withheld_a_.IsEmpty() && !State_tax_withheld_a_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(State_tax_withheld_a_));
			ValidateTrue(!State_distribution_a_.IsEmpty() && !State_distribution_a_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(State_distribution_a_));
			ValidateTrue(!Local_tax_withheld_a_.IsEmpty() && !Local_tax_withheld_a_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Local_tax_withheld_a_));
			ValidateTrue(!local_distribution_a_.IsEmpty() && !local_distribution_a_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(local_distribution_a_));
			ValidateTrue(!State_tax_withheld_b_.IsEmpty() && !State_tax_withheld_b_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(State_tax_withheld_b_));
			ValidateTrue(!State_distribution_b_.IsEmpty() && !State_distribution_b_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(State_distribution_b_));
			ValidateTrue(!Local_tax_withheld_b_.IsEmpty() && !Local_tax_withheld_b_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(Local_tax_withheld_b_));
			ValidateTrue(!local_distribution_b_.IsEmpty() && !local_distribution_b_.IsMatch(@"^\d+(\.?\d{1,2})?$"), "Please enter a valid amount.", nameof(local_distribution_b_));


			// Box 1 - 0 (zero) entered must have all other fields blank or zero
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Taxable_amount_.IsEmpty() && !Taxable_amount_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Taxable_amount_));
			// A zero Box 1 is checked against each other amount field in turn. Each failing pair
			// adds the message under Gross_distribution_ and under the other field, so Box 1 = 0
			// with Box 4 = 10 marks both. A blank or zero companion passes.
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Capital_gain_.IsEmpty() && !Capital_gain_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Capital_gain_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Federal_income_.IsEmpty() && !Federal_income_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Federal_income_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Employee_contributions_.IsEmpty() && !Employee_contributions_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Employee_contributions_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Net_unrealized_appreciation_.IsEmpty() && !Net_unrealized_appreciation_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Net_unrealized_appreciation_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Other_.IsEmpty() && !Other_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Other_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Total_employee_contributions_.IsEmpty() && !Total_employee_contributions_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Total_employee_contributions_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Amt_allocable_IRR_.IsEmpty() && !Amt_allocable_IRR_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Amt_allocable_IRR_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !State_tax_withheld_a_.IsEmpty() && !State_tax_withheld_a_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(State_tax_withheld_a_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !State_distribution_a_.IsEmpty() && !State_distribution_a_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(State_distribution_a_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Local_tax_withheld_a_.IsEmpty() && !Local_tax_withheld_a_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Local_tax_withheld_a_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !local_distribution_a_.IsEmpty() && !local_distribution_a_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(local_distribution_a_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !State_tax_withheld_b_.IsEmpty() && !State_tax_withheld_b_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(State_tax_withheld_b_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !State_distribution_b_.IsEmpty() && !State_distribution_b_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(State_distribution_b_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !Local_tax_withheld_b_.IsEmpty() && !Local_tax_withheld_b_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(Local_tax_withheld_b_));
			ValidateTrue(!Gross_distribution_.IsEmpty() && Gross_distribution_.IsZero() && !local_distribution_b_.IsEmpty() && !local_distribution_b_.IsZero(),
							"If 0 is entered in Box 1, all other monetary fields must be blank or zero", nameof(Gross_distribution_), nameof(local_distribution_b_));


			// Box 12 - Account number is required
			ValidateTrue(FATCA_filiing_requirement_.IsTrue() && Account_number_.IsEmpty(),
						"Account Number is required if FATCA Filing Requirement box is checked.", nameof(FATCA_filiing_requirement_), nameof(Account_number_));


			// Distribution Codes Box 7
			ValidateTrue(!(Distribution_codes1_.IsEmpty() == false && Distribution_codes1_.Length <= 2) || (!Distribution_codes1_.IsEmpty() && !Distribution_codes1_.IsMatch(@"(?i)^[1-9a-hj-np-uw]{1,2}$")),
						"A valid distribution code is required in Box 7", nameof(Distribution_codes1_));


			// Validate Box 1 data
			ValidateTrue(Gross_distribution_.IsEmpty(),
					"There must be an amount in Box 1. Zero is accepted.", nameof(Gross_distribution_));
			// Validate Box 2a data
			ValidateTrue(!Taxable_amount_.IsZero() && Taxable_amount_.IsGreaterThan(Gross_distribution_),
					"Amount in Box 2a must be less than or equal to amount in Box 1.", nameof(Gross_distribution_), nameof(Taxable_amount_));
			// Validate Box 14, 15, and 16, data
			ValidateTrue(!State_tax_withheld_a_.IsEmpty() && (State_distribution_a_.IsEmpty() || State_distribution_a_.IsZero() || State_No_a_.IsEmpty() || State_ID_a_.IsEmpty()),
					"You must enter values in Boxes 15 and 16 if Box 14 is filled out.", nameof(State_ID_a_), nameof(State_No_a_), nameof(State_distribution_a_), nameof(State_tax_withheld_a_));
			// Row b mirrors row a. Once its tax-withheld value is entered, the state ID and number
			// must be filled and the distribution must be non-zero, and the message lands on all
			// four row fields. A blank tax-withheld value skips the rule even when the other three
			// are filled.
			ValidateTrue(!State_tax_withheld_b_.IsEmpty() && (State_distribution_b_.IsEmpty() || State_distribution_b_.IsZero() || State_No_b_.IsEmpty() || State_ID_b_.IsEmpty()),
					"You must enter values in Boxes 15 and 16 if Box 14 is filled out.", nameof(State_ID_b_), nameof(State_No_b_), nameof(State_distribution_b_), nameof(State_tax_withheld_b_));
			// Validate Taxable amount not determined Box 2b
			ValidateTrue(Taxable_amount_.IsEmpty() && !Taxable_amount_notDetermined_.IsTrue(),
					"Either Box 2a or Box 2b 'Taxable amount not determined' must be completed.", nameof(Taxable_amount_), nameof(Taxable_amount_notDetermined_));
			// Validate Box 11
			ValidateTrue(!_1styear_desig_RothContrib_.IsEmpty() && Employee_contributions_.IsEmpty(),
					"Box 5 must be completed if a year is entered in Box 11.", nameof(Employee_contributions_), nameof(_1styear_desig_RothContrib_));
			// The range is inclusive: 1900 and 3000 pass, 1899 and 3001 fail. A blank Box 11 skips
			// both Box 11 rules.
			ValidateTrue(!_1styear_desig_RothContrib_.IsEmpty() && (_1styear_desig_RothContrib_ > 3000 || _1styear_desig_RothContrib_ < 1900),
					"Box 11 must be in YYYY format and between 1900 and 3000.", nameof(_1styear_desig_RothContrib_));
			// Validate Box 2a taxable amount data
			ValidateTrue(!Taxable_amount_.IsEmpty() && Taxable_amount_.IsGreaterThan(0m) && Taxable_amount_notDetermined_.IsTrue() && !IRA_SEP_Simple_.IsTrue(),
					"When Box 2b 'Taxable amount not determined' is checked and Box 7 'IRA/SEP/SIMPLE' is not checked, then Box 2a must be zero or blank.", nameof(Taxable_amount_), nameof(Taxable_amount_notDetermined_), nameof(IRA_SEP_Simple_));
			// Validate Box 3 capital gain
			ValidateTrue(!Capital_gain_.IsEmpty() && Taxable_amount_.IsEmpty(),
					"You must enter value in Box 2a if Box 3 is filled out.", nameof(Taxable_amount_), nameof(Capital_gain_));
			// Together with the Box 2b rule above, a checked IRA/SEP/SIMPLE box needs a positive
			// Box 2a. An unchecked box with Box 2b checked needs Box 2a blank or zero. Example:
			// IRA checked with Box 2a = 0 raises this message on both fields.
			ValidateTrue(IRA_SEP_Simple_.IsTrue() && !Taxable_amount_.IsGreaterThan(0m),
					"When Box 7 'IRA/SEP/SIMPLE' is checked, Box 2a must be greater than 0.", nameof(Taxable_amount_), nameof(IRA_SEP_Simple_));
			// Validate Boxes 17, 18, and 19
			ValidateTrue(!Local_tax_withheld_a_.IsEmpty() && (local_distribution_a_.IsEmpty() || local_distribution_a_.IsZero() || name_of_locality_a_.IsEmpty()),
					"You must enter values in Boxes 18 and 19 if Box 17 is filled out.", nameof(Local_tax_withheld_a_), nameof(local_distribution_a_), nameof(name_of_locality_a_));
			// Locality b mirrors locality a. Its tax-withheld value requires a locality name and a
			// non-zero local distribution, with no ID or number field involved.
			ValidateTrue(!Local_tax_withheld_b_.IsEmpty() && (local_distribution_b_.IsEmpty() || local_distribution_b_.IsZero() || name_of_locality_b_.IsEmpty()),
					"You must enter values in Boxes 18 and 19 if Box 17 is filled out.", nameof(Local_tax_withheld_b_), nameof(local_distribution_b_), nameof(name_of_locality_b_));


			// Box 3 must be less than or equal to Box 2a
			ValidateTrue(Capital_gain_.IsGreaterThan(Taxable_amount_),
					"Amount in Box 3 must be less than or equal to amount in Box 2a", nameof(Capital_gain_), nameof(Taxable_amount_));
			// Box 3 must be less than or equal to Box 1
			ValidateTrue(Capital_gain_.IsGreaterThan(Gross_distribution_),
					"Amount in Box 3 must be less than or equal to amount in Box 1", nameof(Capital_gain_), nameof(Gross_distribution_));

			// Box 8 need to verify percentage syntax "99"
			ValidateTrue(!Other_percentage_.IsEmpty() && !Other_percentage_.GetValueOrDefault().IsMatch(@"^([0-9]{1,2})$"), "Must be a 1 to 2 digit number.", nameof(Other_percentage_));
			// Box 9a need to verify percentage syntax "99"
			ValidateTrue(!Percentage_of_distribution_.IsEmpty() && !Percentage_of_distribution_.GetValueOrDefault().IsMatch(@"^([0-9]{1,2})$"), "Must be a 1 to 2 digit number.", nameof(Percentage_of_distribution_));

			// Box 15 State No
			ValidateTrue(!State_No_a_.IsEmpty() && State_No_a_.IsMatch(@"\s"), "Box 15 Payer's State No. cannot contain whitespace.", nameof(State_No_a_));
			// Whitespace anywhere fails, so 'AB 123' or a trailing space is rejected for row b as
			// for row a. A blank State No. skips the check.
			ValidateTrue(!State_No_b_.IsEmpty() && State_No_b_.IsMatch(@"\s"), "Box 15 Payer's State No. cannot contain whitespace.", nameof(State_No_b_));
		}
		/// <summary>
		/// Checks the payer section through the interface and records each failure under the
		/// property name from PayerToField. TIN, name, street address 1, country, state, city and
		/// postal code are required. Phone and email are checked only when present. The country
		/// must be exactly US and the state must be in the listed code set.
		/// </summary>
		private void PayerValidation(IFireFormPayer payer)
		{
			ValidateTrue(payer.TinNumber.IsEmpty(), "This field is required.", PayerToField(nameof(payer.TinNumber)));

			ValidateTrue(payer.Name.IsEmpty(), "This field is required.", PayerToField(nameof(payer.Name)));
			// The |^$ branch lets an empty value match, but this rule runs only on non-empty
			// names. A name with any character outside letters, digits, comma, period, ampersand,
			// apostrophe, hyphen and space, such as '#', fails.
			ValidateTrue(!payer.Name.IsEmpty() && !payer.Name.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"), "Payer name may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.", PayerToField(nameof(payer.Name)));


			ValidateTrue(payer.StreetAddress.IsEmpty(), "This field is required.", PayerToField(nameof(payer.StreetAddress)));

			ValidateTrue(payer.Country.IsEmpty(), "This field is required.", PayerToField(nameof(payer.Country)));
			// Because the setter upper-cases, 'us' is stored as 'US' and passes; any other country
			// fails.
			ValidateTrue(!payer.Country.IsEmpty() && !payer.Country.IsMatch(@"^(US)$"), "Only US is accepted for Payer country.", PayerToField(nameof(payer.Country)));

			ValidateTrue(payer.State.IsEmpty(), "This field is required.", PayerToField(nameof(payer.State)));
			// Compared after upper-casing, so 'tx' passes and codes outside the listed set fail.
			// The field may also carry the Payer_States message added in Validate.
			ValidateTrue(!payer.State.IsEmpty() && !payer.State.IsMatch(@"^(AL|AK|AZ|AR|CA|CO|CT|DE|DC|FL|GA|HI|ID|IL|IN|IA|KS|KY|LA|ME|MD|MA|MI|MN|MS|MO|MT|NE|NV|NH|NJ|NM|NY|NC|ND|OH|OK|OR|PA|RI|SC|SD|TN|TX|UT|VT|VA|WA|WV|WI|WY|AS|GU|PR|VI|AA|AE|AP|FM|MP|MH|PW)$"), "Please enter a valid state code.", PayerToField(nameof(payer.State)));

			ValidateTrue(payer.City.IsEmpty(), "This field is required.", PayerToField(nameof(payer.City)));

			ValidateTrue(payer.PostalCode.IsEmpty(), "This field is required.", PayerToField(nameof(payer.PostalCode)));
			// Accepts exactly 5 digits, 9 digits, or 5 digits, a hyphen and 4 digits. 12345,
			// 123456789 and 12345-6789 pass; 1234 and '12345 6789' fail.
			ValidateTrue(!payer.PostalCode.IsEmpty() && !payer.PostalCode.IsMatch(@"^(\d{5})$|^(\d{9})$|^(\d{5})-(\d{4})$"), "Please enter a valid ZIP code.", PayerToField(nameof(payer.PostalCode)));

			// Optional parentheses, hyphens and spaces are allowed between the digit groups.
			// '(555) 123-4567', '555-123-4567' and '5551234567' all match, while a 7-digit number
			// fails.
			ValidateTrue(!payer.PhoneNumber.IsEmpty() && !payer.PhoneNumber.IsMatch(@"^\(?\d{3}\)?-? *\d{3}-? *-?\d{4}$"), "Please enter a valid phone number.", PayerToField(nameof(payer.PhoneNumber)));
			ValidateTrue(!payer.Email.IsEmpty() && !payer.Email.IsMatch(@"^.+@[a-zA-Z0-9-]+\.[a-zA-Z0-9-.]+$"), "Please enter a valid email.", PayerToField(nameof(payer.Email)));
		}

		/// <summary>
		/// Checks the recipient section, keyed through RecipientToField. Last name, street address
		/// 1, country, state, city and postal code are required. TIN is required unless the object
		/// also implements I_1095_B. First name, middle name, suffix, phone and email are checked
		/// only when present, and the state-code and ZIP formats apply only to US addresses.
		/// </summary>
		private void RecipientValidation(IFireFormRecipient recipient)
		{
			if ((this is I_1095_B) == false)
				ValidateTrue(recipient.TinNumber.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.TinNumber)));


			// First name may be left blank, but a given first name must use the same character set
			// as the payer name.
			ValidateTrue(!recipient.FirstName.IsEmpty() && !recipient.FirstName.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"), "Recipient first name may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.", RecipientToField(nameof(recipient.FirstName)));


			ValidateTrue(recipient.LastName.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.LastName)));
			ValidateTrue(!recipient.LastName.IsEmpty() && !recipient.LastName.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"), "Recipient last name may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.", RecipientToField(nameof(recipient.LastName)));

			ValidateTrue(!recipient.MiddleName.IsEmpty() && !recipient.MiddleName.IsMatch(@"^[a-zA-Z]*$|^$"), "Recipient's Middle Initial may only contain 1 alpha character.", RecipientToField(nameof(recipient.MiddleName)));

			ValidateTrue(!recipient.Suffix.IsEmpty() && !recipient.Suffix.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"), "Recipient suffix may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.", RecipientToField(nameof(recipient.Suffix)));


			ValidateTrue(recipient.StreetAddress1.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.StreetAddress1)));

			ValidateTrue(recipient.Country.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.Country)));
			// Checked against a fixed list of two-letter codes after upper-casing. US is in the
			// list, and any code outside it fails.
			ValidateTrue(!recipient.Country.IsEmpty() && !recipient.Country.IsMatch("^(AF|AX|AL|AG|AQ|AN|AO|AV|AY|AC|AR|AM|AA|AT|AS|AU|AJ|BF|BA|FQ|BG|BB|BO|BE|BH|BN|BD|BT|BL|BK|BC|BV|BR|IO|VI|BX|BU|UV|BM|BY|CB|CM|CA|CV|CJ|CT|CD|CI|CH|KT|IP|CK|CO|CN|CF|CG|CW|CR|CS|IV|HR|CU|UC|CY|EZ|DA|DX|DJ|DO|DR|TT|EC|EG|ES|EK|ER|EN|ET|FK|FO|FM|FJ|FI|FR|FP|FS|GB|GA|GG|GM|GH|GI|GR|GL|GJ|GQ|GT|GK|GV|PU|GY|HA|HM|VT|HO|HK|HQ|HU|IC|IN|ID|IR|IZ|EI|IS|IT|JM|JN|JA|DQ|JE|JQ|JO|KZ|KE|KQ|KR|KN|KS|KV|KU|KG|LA|LG|LE|LT|LI|LY|LS|LH|LU|MC|MK|MA|MI|MY|MV|ML|MT|IM|RM|MR|MP|MF|MX|MQ|MD|MN|MG|MJ|MH|MO|MZ|WA|NR|BQ|NP|NL|NC|NZ|NU|NG|NI|NE|NF|CQ|NO|MU|OC|PK|PS|LQ|PM|PP|PF|PA|PE|RP|PC|PL|PO|RQ|QA|RO|RS|RW|TB|RN|WS|SM|TP|SA|SG|RI|SE|SL|SN|NN|LO|SI|BP|SO|SF|SX|SP|PG|CE|SH|SC|ST|SB|VC|SU|NS|SV|WZ|SW|SZ|SY|TW|TI|TZ|TH|TO|TL|TN|TD|TS|TU|TX|TK|TV|UG|UP|AE|UK|US|UY|UZ|NH|VE|VM|VQ|WQ|WF|WI|YM|ZA|ZI)$"), "Please enter a valid country code.", RecipientToField(nameof(recipient.Country)));

			ValidateTrue(recipient.State.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.State)));
			// The state code list applies only when the country equals US. A non-US address still
			// needs some state value because of the rule above, but not a listed one.
			ValidateTrue(!recipient.Country.IsEmpty() && recipient.Country.IsEqual("US") && !recipient.State.IsEmpty() && !recipient.State.IsMatch(@"^(AL|AK|AZ|AR|CA|CO|CT|DE|DC|FL|GA|HI|ID|IL|IN|IA|KS|KY|LA|ME|MD|MA|MI|MN|MS|MO|MT|NE|NV|NH|NJ|NM|NY|NC|ND|OH|OK|OR|PA|RI|SC|SD|TN|TX|UT|VT|VA|WA|WV|WI|WY|AS|GU|PR|VI|AA|AE|AP|FM|MP|MH|PW)$"), "Please enter a valid state code.", RecipientToField(nameof(recipient.State)));

			ValidateTrue(recipient.City.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.City)));


			ValidateTrue(recipient.PostalCode.IsEmpty(), "This field is required.", RecipientToField(nameof(recipient.PostalCode)));
			// The ZIP format is enforced only for US recipients. Other countries need only a
			// non-empty postal code.
			ValidateTrue(!recipient.Country.IsEmpty() && recipient.Country.IsEqual("US") && !recipient.PostalCode.IsEmpty() && !recipient.PostalCode.IsMatch(@"^(\d{5})$|^(\d{9})$|^(\d{5})-(\d{4})$"), "Please enter a valid ZIP code.", RecipientToField(nameof(recipient.PostalCode)));


			// Same phone and email patterns as the payer section, so the same examples hold.
			ValidateTrue(!recipient.PhoneNumber.IsEmpty() && !recipient.PhoneNumber.IsMatch(@"^\(?\d{3}\)?-? *\d{3}-? *-?\d{4}$"), "Please enter a valid phone number.", RecipientToField(nameof(recipient.PhoneNumber)));
			ValidateTrue(!recipient.Email.IsEmpty() && !recipient.Email.IsMatch(@"^.+@[a-zA-Z0-9-]+\.[a-zA-Z0-9-.]+$"), "Please enter a valid email.", RecipientToField(nameof(recipient.Email)));
		}

		/// <summary>
		/// Records a failure when the condition is true: one ValidatorResult with IsValid false per
		/// field name, each with the same message. With no field names, nothing is added even when
		/// the condition holds.
		/// </summary>
		private void ValidateTrue(bool trueExpression, string message, params string[] fields)
		{
			if (trueExpression)
			{
				foreach (var field in fields)
				{
					_formErrors.Add(new ValidatorResult(false, message, field));
				}
			}
		}

		/// <summary>
		/// Inverse helper: it records the failure when the expression is false, adding one entry
		/// per field in the same way.
		/// </summary>
		private void ValidateFalse(bool falseExpression, string message, params string[] fields)
		{
			if (!falseExpression)
			{
				foreach (var field in fields)
				{
					_formErrors.Add(new ValidatorResult(false, message, field));
				}
			}
		}

		/// <summary>
		/// Builds the output entries in a fixed order: payer strings, recipient strings, the box
		/// values, the account number, the two computed address lines, then CORRECTED_ and VOID_.
		/// Each entry type follows the property type, and each name is the property name plus '#'.
		/// Values come through the getters, so strings are already truncated and codes upper-cased.
		/// </summary>
		public List<FieldData> ToFieldData()
		{
			List<FieldData> FieldDatas = new List<FieldData>();
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_TIN_) + "#",
				Value = PAYERS_TIN_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_name_1_) + "#",
				Value = PAYERS_name_1_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_street_address_1_) + "#",
				Value = PAYERS_street_address_1_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_street_address_2_) + "#",
				Value = PAYERS_street_address_2_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_city_) + "#",
				Value = PAYERS_city_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_state_) + "#",
				Value = PAYERS_state_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_country_) + "#",
				Value = PAYERS_country_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_postal_code_) + "#",
				Value = PAYERS_postal_code_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_telephone_no_) + "#",
				Value = PAYERS_telephone_no_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(Payers_email_) + "#",
				Value = Payers_email_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_TIN_) + "#",
				Value = RECIPIENTS_TIN_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_first_name_) + "#",
				Value = RECIPIENTS_first_name_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_last_name_) + "#",
				Value = RECIPIENTS_last_name_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_street_address_1_) + "#",
				Value = RECIPIENTS_street_address_1_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_street_address_2_) + "#",
				Value = RECIPIENTS_street_address_2_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_city_) + "#",
				Value = RECIPIENTS_city_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_state_) + "#",
				Value = RECIPIENTS_state_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_country_) + "#",
				Value = RECIPIENTS_country_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_ZIP_) + "#",
				Value = RECIPIENTS_ZIP_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(Recipient_phone_) + "#",
				Value = Recipient_phone_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(Recipient_email_) + "#",
				Value = Recipient_email_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Gross_distribution_) + "#",
				Value = Gross_distribution_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Taxable_amount_) + "#",
				Value = Taxable_amount_
			});
			FieldDatas.Add(new FieldDataBool
			{
				Name = nameof(Taxable_amount_notDetermined_) + "#",
				Value = Taxable_amount_notDetermined_
			});
			FieldDatas.Add(new FieldDataBool
			{
				Name = nameof(Total_distribution_) + "#",
				Value = Total_distribution_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Capital_gain_) + "#",
				Value = Capital_gain_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Federal_income_) + "#",
				Value = Federal_income_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Employee_contributions_) + "#",
				Value = Employee_contributions_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Net_unrealized_appreciation_) + "#",
				Value = Net_unrealized_appreciation_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(Distribution_codes1_) + "#",
				Value = Distribution_codes1_
			});
			FieldDatas.Add(new FieldDataBool
			{
				Name = nameof(IRA_SEP_Simple_) + "#",
				Value = IRA_SEP_Simple_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Other_) + "#",
				Value = Other_
			});
			FieldDatas.Add(new FieldDataInt
			{
				Name = nameof(Other_percentage_) + "#",
				Value = Other_percentage_
			});
			FieldDatas.Add(new FieldDataInt
			{
				Name = nameof(Percentage_of_distribution_) + "#",
				Value = Percentage_of_distribution_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Total_employee_contributions_) + "#",
				Value = Total_employee_contributions_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Amt_allocable_IRR_) + "#",
				Value = Amt_allocable_IRR_
			});
			// nameof gives "_1styear_desig_RothContrib_", and stripping turns the name into
			// "1styear_desig_RothContrib_#". It is the only entry whose name is not simply the
			// property name plus '#'.
			FieldDatas.Add(new FieldDataInt
			{
				Name = StripLeadingUnderscore(nameof(_1styear_desig_RothContrib_)) + "#",
				Value = _1styear_desig_RothContrib_
			});
			FieldDatas.Add(new FieldDataBool
			{
				Name = nameof(FATCA_filiing_requirement_) + "#",
				Value = FATCA_filiing_requirement_
			});
			FieldDatas.Add(new FieldDataDate
			{
				Name = nameof(Date_of_PMT_) + "#",
				Value = Date_of_PMT_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(State_tax_withheld_a_) + "#",
				Value = State_tax_withheld_a_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(State_ID_a_) + "#",
				Value = State_ID_a_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(State_No_a_) + "#",
				Value = State_No_a_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(State_distribution_a_) + "#",
				Value = State_distribution_a_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(State_tax_withheld_b_) + "#",
				Value = State_tax_withheld_b_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(State_ID_b_) + "#",
				Value = State_ID_b_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(State_No_b_) + "#",
				Value = State_No_b_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(State_distribution_b_) + "#",
				Value = State_distribution_b_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Local_tax_withheld_a_) + "#",
				Value = Local_tax_withheld_a_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(name_of_locality_a_) + "#",
				Value = name_of_locality_a_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(local_distribution_a_) + "#",
				Value = local_distribution_a_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(Local_tax_withheld_b_) + "#",
				Value = Local_tax_withheld_b_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(name_of_locality_b_) + "#",
				Value = name_of_locality_b_
			});
			FieldDatas.Add(new FieldDataDecimal
			{
				Name = nameof(local_distribution_b_) + "#",
				Value = local_distribution_b_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(Account_number_) + "#",
				Value = Account_number_
			});
			// Reading the computed properties here builds a new formatter for the payer and one
			// for the recipient on every ToFieldData call.
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(PAYERS_city_state_country_zip_) + "#",
				Value = PAYERS_city_state_country_zip_
			});
			FieldDatas.Add(new FieldDataString
			{
				Name = nameof(RECIPIENTS_city_state_country_zip_) + "#",
				Value = RECIPIENTS_city_state_country_zip_
			});
			FieldDatas.Add(new FieldDataBool
			{
				Name = nameof(CORRECTED_) + "#",
				Value = CORRECTED_
			});
			FieldDatas.Add(new FieldDataBool
			{
				Name = nameof(VOID_) + "#",
				Value = VOID_
			});

			return FieldDatas;
		}

		/// <summary>
		/// Drops the first character only when it is an underscore followed by a digit. "_1styear"
		/// becomes "1styear", while "_abc", "a_1" and one-character strings come back unchanged.
		/// Its caller here passes a nameof result.
		/// </summary>
		private string StripLeadingUnderscore(string value)
		{
			if (value.Length >= 2)
			{
				if (value[0] == '_' && Char.IsDigit(value[1]))
				{
					return value.Substring(1);
				}
			}

			return value;
		}

		/// <summary>
		/// A zero-length readonly array, so StateFilingList can only return an empty list.
		/// </summary>
		private static readonly string[] StateFiling = new string[0];
	}
}
