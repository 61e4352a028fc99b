using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022 {

	/// <summary>
	/// Data interface for the 1099-C tax form that will be imported from the data file.
	/// </summary>
	[DataInterface]
	[FormYear(2022)]
	[FormType("1099-C")]
	[ImportExportTitle("1099-C")]
	[DisplayOrder(8)] // Set to position 8 in the list.
	public interface I_1099_C : IId {

		List<string> StateFilingList();

		#region Form Details
		/// <summary> 
		/// Calendar year must conform to a pattern containing only the last two digit characters 
		/// allowing you to specify a two-digit tax year.
		/// </summary>
		[ImportExportColumnName("Calendar Year")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[DefaultValue("22")]
		[MaxLength(2)]
		string Calendar_year_ { get; set; }

		/// <summary>
		///  Required field: this refers to the tax ID number for the Payer.  The regex built to verify predictable formating
		///  allows for input that conforms to one of three formats.  Either the EIN, SSN, or Unknown number tax ID:
		///  EIN:     XX-XXXXXXX		tax id # will have 2 characters, followed by a dash, and seven more characters.
		///  SSN:	  XXX-XX-XXXX	tax id # will have 3 characters, followed by a dash, two more characters, a dash, and four more characters field
		///  Unknown: XXXXXXXXX		tax id # will have nine characters
		///  Any appropriate validation setting for regex
		/// </summary>
		[IPayer("TinNumber")]
		[ImportExportColumnName("Creditor's TIN")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
		[SbaPrintColumnName("P-TIN")]
		[Required]
		[MaxLength(11)]
		string CREDITORS_federal_ID_no_ { get; set; }

		/// <summary>
		/// Required field: this refers to the principal name of the payer.  It cannot go above forty characters for compatibility
		/// with the IRS.
		/// </summary>
		[IPayer("Name")]
		[ImportExportColumnName("Creditor's name")]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's Name must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Name 1")]
		[Required]
		[MaxLength(250)]
		string CREDITORS_Name1_ { get; set; }

		/// <summary>
		/// Required field: this refers to address of the payer.  It cannot go above forty characters for compatibility
		/// with the IRS.
		/// </summary>
		[IPayer("StreetAddress")]
		[ImportExportColumnName("Street address 1")]
		[DisplayOrder(3)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's Address 1 must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Addr Line 1")]
		[Required]
		[MaxLength(250)]
		string CREDITORS_address1_ { get; set; }

		/// <summary>
		/// Optional Field: this refers to the immediate second address line of the payer.  It cannot go above
		/// forty characters for compatibility with the IRS.
		/// </summary>
		[IPayer("StreetAddress2")]
		[ImportExportColumnName("Street address 2")]
		[DisplayOrder(4)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's Address 2 may  contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Addr Line 2")]
		[MaxLength(250)]
		string CREDITORS_address2_ { get; set; }

		/// <summary>
		/// Required field: this refers to the city in the address line.  It cannot go above forty characters for compatibility
		/// with the IRS.
		/// </summary>
		[IPayer("City")]
		[ImportExportColumnName("City or town")]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[SbaPrintColumnName("P-City")]
		[Required]
		[MaxLength(60)]
		string CREDITORS_city_ { get; set; }

		/// <summary>
		/// Required field: this refers to state/province in the address line. It is represented as two letter initials
		/// and is forced to uppercase during import.
		/// </summary>
		[IPayer("State")]
		[ImportExportColumnName("State or province")]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
		[SbaPrintColumnName("P-State")]
		[Required]
		[ForceUppercase]
		[MaxLength(25)]
		string CREDITORS_state_ { get; set; }

		/// <summary>
		/// Required field: this refers to address country in the address line.  It cannot go above forty characters for
		/// compatibility with the IRS.
		/// </summary>
		[IPayer("Country")]
		[ImportExportColumnName("Country")]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's Country code must be US. Please enter US in the field below.")]
		[SbaPrintColumnName("P-country")]
		[Required]
		[DefaultValue("US")]
		[ForceUppercase]
		[MaxLength(100)]
		string CREDITORS_country_ { get; set; }

		/// <summary>
		/// Required field: this refers to the zip code in the address line. It must contain 5 or 9 numeric characters.
		/// </summary>
		[IPayer("PostalCode")]
		[ImportExportColumnName("ZIP or foreign postal code")]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("P-Zip")]
		[Required]
		[MaxLength(15)]
		string CREDITORS_ZIP_code_ { get; set; }

		/// <summary>
		/// Required field: this refers to the phone number contact for the payer. It can only run on a format of XXXXXXXXXX.
		/// It should allow for 10 numeric characters, no special characters, and any dashes or hyphens done at the GUI level are
		/// automatically removed.
		/// </summary>
		[IPayer("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[DisplayOrder(9)]
		[PrintOrder(0)]
		[ImportExportExampleData("Creditor's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[SbaPrintColumnName("P-Phone")]
		[Required]
		[MaxLength(25)]
		string CREDITORS_telephone_number_ { get; set; }

		/// <summary>
		/// Optional field: This refers to the email of the payer.  Pattern and regex optional
		/// </summary>
		[IPayer("Email")]
		[ImportExportColumnName("Email")]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[ImportExportExampleData("If added, Creditor's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
		[MaxLength(250)]
		string Creditors_email_ { get; set; }

		/// <summary>
		/// Required field: this refers to the tax ID number for the recipient. The regex built to verify predictable formating
		/// allows for input that conforms to one of three formats.  Either the EIN, SSN, or Unknown number tax ID:
		/// EIN:     XX-XXXXXXX		tax id # will have 2 characters, followed by a dash, and seven more characters.
		/// SSN:	 XXX-XX-XXXX	tax id # will have 3 characters, followed by a dash, two more characters, a dash, and four more characters
		/// Unknown: XXXXXXXXX		tax id # will have nine characters.
		/// Any appropriate validation setting for regex.
		/// </summary>
		[IRecipient("TinNumber")]
		[ImportExportColumnName("Debtor's TIN")]
		[DisplayOrder(11)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
		[SbaPrintColumnName("R-TIN")]
		[Required]
		[MaxLength(11)]
		string DEBTORS_TIN_ { get; set; }

		/// <summary>
		/// Required field: this refers to principal name of the recipient. It cannot go above forty characters
		/// for compatibility with the IRS.
		/// </summary>
		[IRecipient("FirstName")]
		[ImportExportColumnName("Debtor's first name")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
		[SbaPrintColumnName("R-First Name")]
		[Required]
		[MaxLength(250)]
		string DEBTORS_Name1_ { get; set; }

		/// <summary>
		/// Required field: this refers to the addition recipient name. It cannot go above forty characters for
		/// compatibility with the IRS
		/// </summary>
		[IRecipient("LastName")]
		[ImportExportColumnName("Debtor's last name")]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the debtor is a company and only has one name, you can enter it in this field and leave Debtor's First Name blank")]
		[SbaPrintColumnName("R- Last Name")]
		[Required]
		[MaxLength(250)]
		string DEBTORS_Name2_ { get; set; }

		/// <summary>
		/// Required field: this refers to address of the recipient. It cannot go above forty characters for
		/// compatibility with the IRS
		/// </summary>
		[IRecipient("StreetAddress1")]
		[ImportExportColumnName("Street address 1")]
		[DisplayOrder(14)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's Address 1 must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("R-Addr Line 1")]
		[Required]
		[MaxLength(250)]
		string DEBTORS_Address1_ { get; set; }

		/// <summary>
		/// Optional field: this refers to the immediate second address line of the recipient.  It cannot go above
		/// forty characters for compatibility with the IRS.
		/// </summary>
		[IRecipient("StreetAddress2")]
		[ImportExportColumnName("Street address 2")]
		[DisplayOrder(15)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's Address 2 may contain between 1 and 40 characters.")]
		[SbaPrintColumnName("R-Addr Line 2")]
		[MaxLength(250)]
		string DEBTORS_Address2_ { get; set; }

		/// <summary>
		/// Required field: this refers to the city line of the form.  It cannot go above forty characters for compatibility
		/// with the IRS.
		/// </summary>
		[IRecipient("City")]
		[ImportExportColumnName("City or town")]
		[DisplayOrder(16)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[SbaPrintColumnName("R-City")]
		[Required]
		[MaxLength(60)]
		string DEBTORS_city_ { get; set; }

		/// <summary>
		/// Required field: this refers to the state of the recipient. It is represented as two letter initials
		/// and is forced to uppercase during import.
		/// </summary>
		[IRecipient("State")]
		[ImportExportColumnName("State or province")]
		[DisplayOrder(17)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
		[SbaPrintColumnName("R-State")]
		[Required]
		[ForceUppercase]
		[MaxLength(25)]
		string DEBTORS_state_ { get; set; }

		/// <summary>
		/// Required field: this refers to the debtor's country. It is expected to be a two letter country code
		/// and is forced to uppercase during import.
		/// </summary>
		[IRecipient("Country")]
		[ImportExportColumnName("Country")]
		[DisplayOrder(18)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
		[SbaPrintColumnName("R-Country")]
		[Required]
		[DefaultValue("US")]
		[ForceUppercase]
		[MaxLength(100)]
		string DEBTORS_country_ { get; set; }

		/// <summary>
		/// Required field: this refers to the postal code of the recipient. It must contain 5 or 9 numeric characters,
		/// optionally with a hyphen after the fifth digit.
		/// </summary>
		[IRecipient("PostalCode")]
		[ImportExportColumnName("ZIP or foreign postal code")]
		[DisplayOrder(19)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debtor's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("R-Zip")]
		[Required]
		[MaxLength(15)]
		string DEBTORS_ZIP_ { get; set; }

		/// <summary>
		/// Optional field: this refers to the main phone line of the recipient.  It should only include ten
		/// digits in format's standard XXXXXXXXXX.
		/// </summary>
		[IRecipient("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[DisplayOrder(20)]
		[PrintOrder(0)]
		[ImportExportExampleData("If entered, Debtor's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[SbaPrintColumnName("R-Phone")]
		[MaxLength(25)]
		string Recipient_phone_ { get; set; }

		/// <summary>
		/// Optional field: this refers to the email line of the recipient.  
		/// </summary>
		[IRecipient("Email")]
		[ImportExportColumnName("Email")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[ImportExportExampleData("If a debtor email address is provided, we will email the debtor for consent for electronic delivery of tax forms should you choose that service option. If the debtor consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed. ")]
		[MaxLength(250)]
		string Recipient_email_ { get; set; }

		/// <summary>
		/// Required field: this refers to the date the event occurred. Must be in format mm/dd/yyyy
		/// </summary>
		[ImportExportColumnName("1 Date of identifiable event")]
		[DisplayOrder(22)]
		[PrintOrder(0)]
		[ImportExportExampleData("Date of identifiable event must be formatted as MM/DD/YYYY.")]
		[SbaPrintColumnName("Box 1 date")]
		[Required]
		DateTime? Date_identifiable_ { get; set; }

		/// <summary>
		/// Required field: this refers to amount of debt in dollars and cents. Represented as a decimal.
		/// </summary>
		[ImportExportColumnName("2 Amount of debt discharged")]
		[DisplayOrder(23)]
		[PrintOrder(0)]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[SbaPrintColumnName("Box 2 amt")]
		[Required]
		decimal? Amount_debt_discharged_ { get; set; }

		/// <summary>
		/// Required field: this refers to the interest included in box 2
		/// </summary>
		[ImportExportColumnName("3 Interest, if included in box 2")]
		[DisplayOrder(24)]
		[PrintOrder(0)]
		[ImportExportExampleData("Maximum numeric characters allowed is 12")]
		[SbaPrintColumnName("Box 3 amt")]
		[Required]
		decimal? Interest_included_ { get; set; }

		/// <summary>
		/// Required field: this refers to the debt description. The name is a string, and for
		/// printing it uses two 39 character lines.  It will be filed as line 1.
		/// </summary>
		[ImportExportColumnName("4 Debt description")]
		[DisplayOrder(25)]
		[PrintOrder(0)]
		[ImportExportExampleData("Debt description must contain between 1 and 39 characters.")]
		[SbaPrintColumnName("Box 4 line 1")]
		[Required]
		[MaxLength(120)]
		string Debt_description1_ { get; set; }

		/// <summary>
		/// Required field: this refers to the indication that the debtor is personally liable for repayment
		/// of the debt. It is expected to be represented as a check (which is true in our program)
		/// </summary>
		[ImportExportColumnName("5 Check here if the debtor was personally liable for repayment of the debt ")]
		[DisplayOrder(26)]
		[PrintOrder(0)]
		[ImportExportExampleData("This field must say TRUE if the debtor was personally liable for repayment of the debt at the time the debt was created or, if modified, at the time of the last modification. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
		[SbaPrintColumnName("Box 5 CB")]
		[Required]
		bool? Debtor_liable_ { get; set; }

		/// <summary>
		/// Required field: this refers to the identifiable event code.  It has lots of possibilities of one letter,
		/// A through H.  Any A-H is acceptable.  Has to be upper-cased to avoid errors.
		/// </summary>
		[ImportExportColumnName("6 Identifiable event code")]
		[DisplayOrder(27)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter only the alpha character of the code: A = Bankruptcy. B = Other judicial debt relief. C = Statute of limitations or expiration of deficiency period. D = Foreclosure election. E = Debt relief from probate or similar proceedings. F = By agreement. G = Decision or policy to discontinue collection. H = Other actual discharge before identifiable event")]
		[SbaPrintColumnName("Box 6 Code")]
		[Required]
		[ForceUppercase]
		[MaxLength(2)]
		string Identifiable_event_code_ { get; set; }

		/// <summary>
		/// Required field: this refers to the fair market value of the property.  It is formatted as a decimal,
		/// 1 to 12 digits.
		/// </summary>
		[ImportExportColumnName("7 Fair market value of property")]
		[DisplayOrder(28)]
		[PrintOrder(0)]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[SbaPrintColumnName("Box 7 amt")]
		[Required]
		decimal? Fair_market_value_ { get; set; }

		/// <summary>
		/// Required field: this refers to the account number of the form.  It is formatted as an alpha-numeric string
		/// that is 1 to 20 characters long.
		/// </summary>
		[ImportExportColumnName("Account number (see instructions)")]
		[DisplayOrder(29)]
		[PrintOrder(0)]
		[ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters.")]
		[SbaPrintColumnName("Account number")]
		[Required]
		[MaxLength(20)]
		string Account_number_ { get; set; }

		/// <summary>
		/// Required Field: this is a special 'corrected' check that appears on some of the forms
		/// </summary>
		[ImportExportColumnName("Corrected")]
		[DisplayOrder(30)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-C for this debtor. Blank=FALSE")]
		[SbaPrintColumnName("Corrected CB")]
		[Required]
		bool? CORRECTED_ { get; set; }

		/// <summary>
		/// Required Field: this is required on page 1 for 1099-C
		/// </summary>
		[ImportExportColumnName("Creditors City State Country Zip")]
		[DisplayOrder(31)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string CREDITORS_city_state_country_zip_ { get; }
		/// <summary>
		/// Required Field: this is required on page 1 for 1099-C
		/// </summary>
		[ImportExportColumnName("Debtors City State Country Zip")]
		[DisplayOrder(32)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string DEBTORS_city_state_country_zip_ { get; }

		/// <summary>
		/// Optional Field: this is a special 'void' check that appears on the forms
		/// </summary>
		[ImportExportColumnName("Void")]
		[DisplayOrder(33)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		bool? VOID_ { get; set; }
		#endregion
	}
}
