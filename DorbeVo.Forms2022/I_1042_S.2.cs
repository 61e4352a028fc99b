/*
 * Describes the 2022 Form 1042-S as an interface of 87 properties and one method, inheriting the
 * long Id key of IId. Each property carries an import/export column title, example text and a
 * display position, and most also carry a print column name. Some carry an IPayer or IRecipient
 * member name. Required and MaxLength come from System.ComponentModel.DataAnnotations: Required
 * rejects null and empty or whitespace strings, while MaxLength accepts null, so a capped but
 * unrequired field may stay empty. DisplayOrder runs from 0 to 86 without gaps, while every
 * PrintOrder is 0, so print order alone ties all fields.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
	/// <summary>
	/// The interface-level DisplayOrder(34) ranks this form among other form interfaces and is
	/// unrelated to the 0–86 property orders. FormYear and FormType together name it as the 2022
	/// "1042-S".
	/// </summary>
	[FormYear(2022)]
	[FormType("1042-S")]
	[ImportExportTitle("1042-S")]
	[DisplayOrder(34)]
	[DataInterface()]
	public interface I_1042_S : IId
	{			
		#region StateFilingList
		/// <summary>
		/// A method, not a property, so it carries no column attributes and sits outside the
		/// display sequence; each implementer fills the list itself.
		/// </summary>
		List<string> StateFilingList();
		#endregion

		#region Form Fields
		/// <summary>
		/// Required plus MaxLength(255): null, empty or whitespace text fails. The cap is far above
		/// the two digits the example asks for, so the digit rule exists only as text.
		/// </summary>
		[ImportExportColumnName("1 Income code")]
		[DisplayOrder(0)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 1 Code")]
		[ImportExportExampleData("Income code is required and must be 2 numeric digits.   Acceptable Income Codes are listed on the 1042-S Income Codes Tab.")]
		[Required][MaxLength (255)]
		string Income_code_ {get;set;}

		/// <summary>
		/// Required on a decimal? rejects only null, so 0 passes. If written through
		/// FieldDataDecimal, the value is formatted as "#,##0.00" invariant, e.g. 1234.5 becomes
		/// "1,234.50".
		/// </summary>
		[ImportExportColumnName("2 Gross income")]
		[DisplayOrder(1)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 2 Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[Required]
		decimal? Gross_income_ {get;set;}

		/// <summary>
		/// Kept as text, so "3" and "4" are strings. The attributes only demand a non-blank value
		/// of at most 255 characters.
		/// </summary>
		[ImportExportColumnName("3 Chapter indicator")]
		[DisplayOrder(2)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 3 Code")]
		[ImportExportExampleData("Must enter either 3 or 4  to indicate the chapter with respect to which the Form 1042-S is being filed.")]
		[Required][MaxLength (255)]
		string Chapter_indicator_ {get;set;}

		/// <summary>
		/// Not Required, unlike 3b, so null passes validation; the example's chapter 3 condition
		/// has no attribute behind it.
		/// </summary>
		[ImportExportColumnName("3a Exemption code")]
		[DisplayOrder(3)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 3a Code")]
		[ImportExportExampleData("Chapter 3 Exemption code is required when reporting under Chapter 3 and must be 2 numeric digits. Acceptable Exemption Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _3a_Exemption_Code_ {get;set;}

		/// <summary>
		/// Rates stay text such as "04.95" rather than decimals, so leading zeros survive. The
		/// example lists the accepted choices, but only Required and the length cap are checked, on
		/// every record whatever the chapter.
		/// </summary>
		[ImportExportColumnName("3b Tax rate")]
		[DisplayOrder(4)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 3b Rate")]
  	[ImportExportExampleData("Chapter 3 Tax Rate is required if reporting under Chapter 3.  Select from the following options.   00.00                    10.00                   25.00   02.00                    12.00                    27.50   04.00                    12.50                    28.00   04.90                    14.00                    30.00   04.95                    15.00                    37.00   05.00                    17.50   07.00                    20.00   08.00                    21.00")]
		[Required][MaxLength (255)]
		string _3b_Tax_rate_ {get;set;}

		/// <summary>
		/// Optional like 3a; its chapter 4 condition lives only in the example text.
		/// </summary>
		[ImportExportColumnName("4a Exemption code")]
		[DisplayOrder(5)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 4a Code")]
		[ImportExportExampleData("Chapter 4 Exemption code is required when reporting under Chapter 4 and must be 2 numeric digits.   Acceptable Exemption Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _4a_Exemption_Code_ {get;set;}

		/// <summary>
		/// Required on every record, even though the example ties it to chapter 4 reporting.
		/// </summary>
		[ImportExportColumnName("4b Tax rate")]
		[DisplayOrder(6)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 4b Rate")]
		[ImportExportExampleData("Chapter 4 Tax Rate is required if reporting under Chapter 4.  Select from the following options.   00.00   30.00")]
		[Required][MaxLength (255)]
		string _4b_Tax_rate_ {get;set;}

		/// <summary>
		/// Optional amount: null passes, and the income-code restriction in the example has no
		/// attribute behind it.
		/// </summary>
		[ImportExportColumnName("5 Withholding allowance")]
		[DisplayOrder(7)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 5 amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.   Used with Income Codes 15, 16, 17, 18, 19, 42 or 43 only.")]
		decimal? Withholding_allowance_ {get;set;}

		/// <summary>
		/// Optional amount with no link to boxes 2 or 5; any relation among them is left to the
		/// implementer.
		/// </summary>
		[ImportExportColumnName("6 Net income")]
		[DisplayOrder(8)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 6 Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		decimal? Net_income_ {get;set;}

		/// <summary>
		/// Required like box 2: 0 is accepted, null is not.
		/// </summary>
		[ImportExportColumnName("7a Federal tax withheld")]
		[DisplayOrder(9)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 7a Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[Required]
		decimal? Federal_tax_withheld_ {get;set;}

		/// <summary>
		/// Free text up to 40 characters. The three wordings named in the example are not matched
		/// against.
		/// </summary>
		[ImportExportColumnName("Federal tax withheld indicator")]
		[DisplayOrder(10)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 7a-ind CB")]
		[ImportExportExampleData("Federal tax withheld indicator The following are the eligible values for this field: Correctly reported, Over withheld or Under withheld")]
		[MaxLength (40)]
		string Federal_tax_withheld_indicator  {get;set;}

		/// <summary>
		/// Tri-state bool, and the example treats blank as FALSE. Through FieldDataBool, null and
		/// false both print blank and only true prints "X".
		/// </summary>
		[ImportExportColumnName("7b Check if federal tax withheld was not deposited with the IRS because escrow procedures were applied (see instructions) ")]
		[DisplayOrder(11)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 7b Not Deposited CB")]
		[ImportExportExampleData("This field must say TRUE if federal tax withheld was not deposited with the IRS because escrow procedures were applied.   If not, enter FALSE or leave this field blank.   Blank = FALSE.")]
		bool? Not_deposited_ {get;set;}

		/// <summary>
		/// Same tri-state rule as 7b: only true would mark the box.
		/// </summary>
		[ImportExportColumnName("7c Check if withholding occurred in subsequent year with respect to a partnership interest ")]
		[DisplayOrder(12)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 7c Subseq Year CB")]
		[ImportExportExampleData("This field must say TRUE if withholding occurred in subsequent year with respect to a partnership interest.   If not, enter FALSE or leave this field blank.   Blank = FALSE.")]
		bool? occurred_subsequent_year {get;set;}

		/// <summary>
		/// Optional amount, settable on its own.
		/// </summary>
		[ImportExportColumnName("8 Tax withheld by other agents")]
		[DisplayOrder(13)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 8 Withheld Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		decimal? Tax_withheld_other_agents_ {get;set;}

		/// <summary>
		/// Optional amount, likewise independent of box 10.
		/// </summary>
		[ImportExportColumnName("9 Overwithheld tax repaid to recipient pursuant to adjustment procedures (see instructions)")]
		[DisplayOrder(14)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 9 Assumed Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		decimal? Overwitheld_tax_repaid_ {get;set;}

		/// <summary>
		/// Required, and its title calls it boxes 7a, 8 and 9 combined, yet it is a plain settable
		/// value. With 7a = 100, 8 = 20 and 9 = 5 the title implies 125, but nothing in this
		/// interface computes or checks that.
		/// </summary>
		[ImportExportColumnName("10 Total withholding credit (combine boxes 7a, 8, and 9)")]
		[DisplayOrder(15)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 10 Credit Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[Required]
		decimal?Total_witholding_credit_ {get;set;}

		/// <summary>
		/// Optional amount, independent of boxes 7a to 10.
		/// </summary>
		[ImportExportColumnName("11 Tax paid by withholding agent (amounts not withheld) (see instructions)")]
		[DisplayOrder(16)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 11 Repaid Amt")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		decimal? Tax_paid_withholding_agent_ {get;set;}

		/// <summary>
		/// Has no SbaPrintColumnName, so it is tagged only for import/export and display.
		/// </summary>
		[ImportExportColumnName("Check the box before if this is QI-EIN, WP-EIN, or WT-EIN that has entered into a withholding agreement with the IRS")]
		[DisplayOrder(17)] [PrintOrder(0)]
		[ImportExportExampleData("This field must say TRUE if this is a QI-EIN, WP-EIN, or WT-EIN that has entered into a withholding agreement with the IRS. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
		bool? EIN_entered_into_withholding_agreement {get;set;}

		/// <summary>
		/// Free text up to 40 characters; the listed options are guidance only.
		/// </summary>
		[ImportExportColumnName("Recipient's federal identification number type")]
		[DisplayOrder(18)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12a-ind")]
		[ImportExportExampleData("Recipient's Federal Identification Number Type The following are the eligible values for this field: No TIN required, SSN/TIN, EIN, QI-EIN, WP-EIN, or WT-EIN TIN required but not provided")]
		[MaxLength (40)]
		string Recipient_federal_identification_number_type {get;set;}

		/// <summary>
		/// Maps to the payer's TinNumber member. MaxLength(11) fits nine digits plus two hyphens as
		/// in "XXX-XX-XXXX"; the EIN form "XX-XXXXXXX" takes 10.
		/// </summary>
		[IPayer("TinNumber")]
		[ImportExportColumnName("12a Withholding agent's EIN")]
		[DisplayOrder(19)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12a EIN")]
		[ImportExportExampleData("Withholding agent's employer identification no. must be 9 numeric digits as   EIN XX-XXXXXXX.")]
		[MaxLength (11)]
		[Required]
		string Withholding_agents_EIN_ {get;set;}

		/// <summary>
		/// The indicator is text, so "0", "1", "2" or blank are strings, not numbers.
		/// </summary>
		[ImportExportColumnName("12a Withholding agent's EIN Indicator")]
		[DisplayOrder(20)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12a-ind")]
		[ImportExportExampleData("Withholding Agent's EIN Indicator   The following are the eligible values for this field:    Blank,    0=EIN,    1=QI-EIN, WP-EIN or WT-EIN   2=NQI-EIN")]
		[MaxLength (255)]
		string Withholding_Agents_EIN_Indicator {get;set;}

		/// <summary>
		/// Required, as is 12c, so both chapter status codes must be non-blank on every record.
		/// </summary>
		[ImportExportColumnName("12b Chapter 3 status code")]
		[DisplayOrder(21)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12b 3 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the1042-S Exempt & Recipient CodesTab.")]
		[Required][MaxLength (255)]
		string _12b_Ch3_status_code_ {get;set;}

		[ImportExportColumnName("12c Chapter 4 status code")]
		[DisplayOrder(22)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12c 4 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.  Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[Required][MaxLength (255)]
		string _12c_Ch4_status_code_ {get;set;}

		/// <summary>
		/// Maps to the payer's Name member and is Required. Only this first name line carries
		/// IPayer; the second line has no payer mapping.
		/// </summary>
		[IPayer("Name")]
		[ImportExportColumnName("12d Withholding agent's name 1")]
		[DisplayOrder(23)] [PrintOrder(0)]
		[SbaPrintColumnName("P-Name 1 - Box 12d Agent Name")]
		[ImportExportExampleData("Withholding agent’s name must contain between 1 and 40 characters.   Required. Enter the Withholding Agent’s Name as established when filing for the EIN which appears in positions 4-12 of the “W” record.")]
		[Required]
		[MaxLength (39)]
		string Withholding_agents_name1_ {get;set;}

		/// <summary>
		/// Optional second name line without any payer mapping.
		/// </summary>
		[ImportExportColumnName("12d Withholding agent's name 2")]
		[DisplayOrder(24)] [PrintOrder(0)]
		[SbaPrintColumnName("P-Name 2 - Box 12d Agent Name")]
		[ImportExportExampleData("Withholding agent’s name must contain between 1 and 40 characters.   Enter supplementary withholding agent’s name information. Use this line for additional names (for example, partners or joint owners), trade names, stage names, aliases, or titles. Also, use this line for “in care of,' “Attn:” or “via”.")]
		[MaxLength (40)]
		string Withholding_agents_name2_ {get;set;}

		/// <summary>
		/// Required, yet it has neither a print column name nor an IPayer link.
		/// </summary>
		[ImportExportColumnName("Title/Department")]
		[DisplayOrder(25)] [PrintOrder(0)]
		[ImportExportExampleData("Title/Department must contain between 1 and 40 characters.")]
		[MaxLength (40)]
		[Required]
		string TitleDepartment {get;set;}

		/// <summary>
		/// Required with a 45-character cap and no print column name.
		/// </summary>
		[ImportExportColumnName("12d Withholding agent's contact name")]
		[DisplayOrder(26)] [PrintOrder(0)]
		[ImportExportExampleData("Withholding agent’s contact name must contain between 1 and 45 characters.   Required. Enter the name of the person to contact if any questions should arise with this filing.")]
		[MaxLength (45)]
		[Required]
		string Withholding_Agents_Contact_name {get;set;}

		/// <summary>
		/// MaxLength(10) admits exactly ten characters, so "123-456-7890" (12 characters) would
		/// fail while "1234567890" passes.
		/// </summary>
		[ImportExportColumnName("Contact number")]
		[DisplayOrder(27)] [PrintOrder(0)]
		[ImportExportExampleData("Contact number must contain 10 characters.")]
		[MaxLength (10)]
		[Required]
		string Contact_Number {get;set;}

		/// <summary>
		/// MaxLength(19) matches the pattern XXXXXX.XXXXX.XX.XXX: 16 alphanumerics plus 3 periods.
		/// </summary>
		[ImportExportColumnName("12e Withholding agent's Global Intermediary Identification Number (GIIN)")]
		[DisplayOrder(28)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12e W Agent GIIN")]
		[ImportExportExampleData("Withholding Agent's GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
		[Required]
		[MaxLength (19)]
		string Withhodling_agents_GIIN_ {get;set;}

		/// <summary>
		/// Required but without MaxLength, so the two-letter rule exists only in the example text.
		/// </summary>
		[ImportExportColumnName("12f Country code")]
		[DisplayOrder(29)] [PrintOrder(0)]
		[SbaPrintColumnName("P-Cntry - Box 12f Country Code")]
		[ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
		[Required]
		string Country_code_ {get;set;}

		/// <summary>
		/// Optional text capped at 22 characters.
		/// </summary>
		[ImportExportColumnName("12g Foreign tax identification number, if any")]
		[DisplayOrder(30)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 12g W Agent Foreign ID")]
		[ImportExportExampleData("Recipient's Foreign Tax Identification Number must be a maximum of 22 alpha numeric characters.   Allowable characters are blank, ampersand (&), hyphen (-), comma (,), apostrophe ('), forward slash (/), hashtag (#) and period (.).")]
		[MaxLength (22)]
		string Foreign_taxpayer_ID_ {get;set;}

		/// <summary>
		/// Maps to the payer's StreetAddress member; Required with a 40-character cap.
		/// </summary>
		[IPayer("StreetAddress")]
		[ImportExportColumnName("12h Address 1 (number and street)")]
		[DisplayOrder(31)] [PrintOrder(0)]
		[SbaPrintColumnName("P-Addr Line 1 - Box 12h W Agent St Addr 1")]
		[ImportExportExampleData("Address must contain between 1 and 40 characters.")]
		[Required]
		[MaxLength (40)]
		string Withholding_Address1_ {get;set;}

		/// <summary>
		/// Maps to the payer's StreetAddress2 member and may be left null.
		/// </summary>
		[IPayer("StreetAddress2")]
		[ImportExportColumnName("12h Address 2 (number and street)")]
		[DisplayOrder(32)] [PrintOrder(0)]
		[SbaPrintColumnName("P-Addr Line 2 - Box 12h W Agent St Addr 2")]
		[ImportExportExampleData("Address must contain between 1 and 40 characters.")]
		[MaxLength (40)]
		string Withholding_Address2_ {get;set;}

		/// <summary>
		/// Maps to the payer's City; Required but without a print column name. The
		/// special-character ban is not an attribute.
		/// </summary>
		[IPayer("City")]
		[ImportExportColumnName("12i City or town")]
		[DisplayOrder(33)] [PrintOrder(0)]
		[ImportExportExampleData("City or Town must contain between 1 and 40 characters.   The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[Required]
		[MaxLength (40)]
		string Withholding_City_ {get;set;}

		/// <summary>
		/// Maps to the payer's State; Required with no length cap.
		/// </summary>
		[IPayer("State")]
		[ImportExportColumnName("12i State or province")]
		[DisplayOrder(34)] [PrintOrder(0)]
		[ImportExportExampleData("State or Province must contain only 2 alpha characters for a valid state or US Territory.    Reference the State Codes Tab for valid state codes.")]
		[Required]
		string Withholding_state_ {get;set;}

		/// <summary>
		/// Maps to the payer's Country; Required with no length cap.
		/// </summary>
		[IPayer("Country")]
		[ImportExportColumnName("12i Country")]
		[DisplayOrder(35)] [PrintOrder(0)]
		[ImportExportExampleData("Country code must contain only 2 alpha characters for a valid Country.    Reference the Country Codes Tab for valid country codes.")]
		[Required]
		string Withholding_country_ {get;set;}

		/// <summary>
		/// Get-only, so nothing can assign it through this interface and the implementer must
		/// produce it; Required then checks whatever the getter returns. It holds the print column
		/// for box 12i's city, state and ZIP on one line, while the separate city, state, country
		/// and postal properties have none.
		/// </summary>
		[ImportExportColumnName("Withholding City State Zip")]
		[DisplayOrder(36)] [PrintOrder(0)]
		[SbaPrintColumnName("P- Addr Line 3 -Box 12i W Agent City/St/Zip")]
		[ImportExportExampleData("")]
		[Required][MaxLength (250)]
		string Withholding_City_State_Zip_ {get;}

		/// <summary>
		/// Maps to the payer's PostalCode; Required with cap 15. A nine-digit code with its hyphen
		/// takes 10 characters.
		/// </summary>
		[IPayer("PostalCode")]
		[ImportExportColumnName("12i ZIP or foreign postal code")]
		[DisplayOrder(37)] [PrintOrder(0)]
		[ImportExportExampleData("ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[Required][MaxLength (15)]
		string Withholding_zip_code_ {get;set;}

		/// <summary>
		/// Get-only like the withholding agent's combined line but not Required, so a null result
		/// passes. Here too the separate intermediary city, state, country and ZIP fields lack
		/// print column names.
		/// </summary>
		[ImportExportColumnName("Intermediary City State Zip")]
		[DisplayOrder(38)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15i City/St/Zip Addr")]
		[ImportExportExampleData("")]
		[MaxLength (250)]
		string Intermediary_city_state_zip {get;}

		/// <summary>
		/// Settable and Required, but it has no print column name and no recipient mapping.
		/// </summary>
		[ImportExportColumnName("Recipients Name3")]
		[DisplayOrder(39)] [PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required][MaxLength (40)]
		string Recipients_name3_ {get;set;}

		/// <summary>
		/// Get-only and optional, with no print column name.
		/// </summary>
		[ImportExportColumnName("Recipirnt City State Country")]
		[DisplayOrder(40)] [PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength (250)]
		string RECIPIRNT_city_state_country {get;}

		/// <summary>
		/// Maps to the payer's PhoneNumber member; has no print column name.
		/// </summary>
		[IPayer("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[DisplayOrder(41)] [PrintOrder(0)]
		[ImportExportExampleData("Withholding Agent's's Phone Number must contain 10 numeric characters.   You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[MaxLength (10)]
		string PPhone {get;set;}

		/// <summary>
		/// Maps to the payer's Email. Only the 250-character cap is declared; the "@" rule is
		/// example text.
		/// </summary>
		[IPayer("Email")]
		[ImportExportColumnName("Email")]
		[DisplayOrder(42)] [PrintOrder(0)]
		[ImportExportExampleData("If added, Filer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
		[MaxLength (250)]
		string PEmail {get;set;}

		[IRecipient("FirstName")]
		[ImportExportColumnName("13a Recipient's name 1")]
		[DisplayOrder(43)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 1-Box 13a R-Name 1")]
		[ImportExportExampleData("Recipient's Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.   If an invalid character is entered, there will be an error shown after you import your data.")]
		[Required][MaxLength (40)]
		string Recipients_name1_ {get;set;}

		/// <summary>
		/// Also Required, so both recipient name lines must be non-blank.
		/// </summary>
		[IRecipient("LastName")]
		[ImportExportColumnName("13a Recipient's name 2")]
		[DisplayOrder(44)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 2-Box 13a R-Name 2")]
		[ImportExportExampleData("Recipient's Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.   If an invalid character is entered, there will be an error shown after you import your data.")]
		[Required][MaxLength (40)]
		string Recipients_name2_ {get;set;}

		/// <summary>
		/// MaxLength(2) enforces the two-character length, unlike the uncapped country fields, but
		/// not that the characters are letters.
		/// </summary>
		[ImportExportColumnName("13b Recipient's country code")]
		[DisplayOrder(45)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13b R-Country Code")]
		[ImportExportExampleData("Recipient's Country Code must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
		[MaxLength (2)]
		string Recipients_country_code_ {get;set;}

		/// <summary>
		/// The member string is StreetAddress1 here but StreetAddress on the payer side. Each must
		/// match its own target member exactly.
		/// </summary>
		[IRecipient("StreetAddress1")]
		[ImportExportColumnName("13c Address  (number and street) 1")]
		[DisplayOrder(46)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 2 Box 13c Rcpt Addr 1")]
		[ImportExportExampleData("Address must contain between 1 and 40 characters.")]
		[Required]
		[MaxLength (40)]
		string Recipients_address1_ {get;set;}

		/// <summary>
		/// Optional second address line, mapped to the recipient's StreetAddress2.
		/// </summary>
		[IRecipient("StreetAddress2")]
		[ImportExportColumnName("13c Address  (number and street) 2")]
		[DisplayOrder(47)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 2 Box 13c Rcpt Addr 2")]
		[ImportExportExampleData("Address must contain between 1 and 40 characters.")]
		[MaxLength (40)]
		string Recipients_address2_ {get;set;}

		/// <summary>
		/// Required and given a print column name, unlike the payer's city.
		/// </summary>
		[IRecipient("City")]
		[ImportExportColumnName("13d City or town")]
		[DisplayOrder(48)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 3 Box 13d R-City")]
		[ImportExportExampleData("City or Town must contain between 1 and 40 characters.   The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[Required]
		[MaxLength (40)]
		string Recipients_City_ {get;set;}

		/// <summary>
		/// Required with no length cap.
		/// </summary>
		[IRecipient("State")]
		[ImportExportColumnName("13d State or province")]
		[DisplayOrder(49)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 3 Box 13d R-State")]
		[ImportExportExampleData("State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
		[Required]
		string Recipients_state_ {get;set;}

		[IRecipient("Country")]
		[ImportExportColumnName("13d Country")]
		[DisplayOrder(50)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 3 Box 13d R-Country")]
		[ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
		[Required]
		string Recipients_country_ {get;set;}

		/// <summary>
		/// Required with cap 15, the same as the payer's postal code.
		/// </summary>
		[IRecipient("PostalCode")]
		[ImportExportColumnName("13d ZIP or foreign postal code")]
		[DisplayOrder(51)] [PrintOrder(0)]
		[SbaPrintColumnName("R-Line 3 Box 13d R-Zip")]
		[ImportExportExampleData("ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[Required][MaxLength (15)]
		string Recipients_zip_code_ {get;set;}

		/// <summary>
		/// Maps to the recipient's PhoneNumber member; has no print column name.
		/// </summary>
		[IRecipient("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[DisplayOrder(52)] [PrintOrder(0)]
		[ImportExportExampleData("Recipient's Phone Number must contain 10 numeric characters.   You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[MaxLength (10)]
		string RPhone {get;set;}

		/// <summary>
		/// Maps to the recipient's Email with only a 250-character cap.
		/// </summary>
		[IRecipient("Email")]
		[ImportExportColumnName("Email")]
		[DisplayOrder(53)] [PrintOrder(0)]
		[ImportExportExampleData("If added, Recipient's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
		[MaxLength (250)]
		string REmail {get;set;}

		/// <summary>
		/// Required and mapped to the recipient's TinNumber. Cap 11 fits "XXX-XX-XXXX", and the
		/// unformatted nine-digit form takes 9.
		/// </summary>
		[IRecipient("TinNumber")]
		[ImportExportColumnName("13e Recipient's U.S. TIN, if any")]
		[DisplayOrder(54)] [PrintOrder(0)]
		[ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an   EIN XX-XXXXXXX,   SSN XXX-XX-XXXX, or   Unknown XXXXXXXXX.")]
		[SbaPrintColumnName("R-TIN - Box 13e R US TIN")]
		[MaxLength (11)]
		[Required]
		string RECIPIENTS_US_TIN_ {get;set;}

		/// <summary>
		/// Required, whereas the chapter 4 code in 13g is optional.
		/// </summary>
		[ImportExportColumnName("13f Chapter 3 status code")]
		[DisplayOrder(55)] [PrintOrder(0)]
		[SbaPrintColumnName("13f 3 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[Required][MaxLength (255)]
		string _13f_Ch3_status_code_ {get;set;}

		/// <summary>
		/// Optional; null passes validation.
		/// </summary>
		[ImportExportColumnName("13g Chapter 4 status code")]
		[DisplayOrder(56)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13g 4 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _13g_Ch4_status_code_ {get;set;}

		/// <summary>
		/// Optional GIIN with the same 19-character cap as the agent's GIIN.
		/// </summary>
		[ImportExportColumnName("13h Recipient's GIIN")]
		[DisplayOrder(57)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13h R GIIN")]
		[ImportExportExampleData("Recipient's GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
		[MaxLength (19)]
		string RECIPIENTS_GIIN_ {get;set;}

		[ImportExportColumnName("13i  Recipient's foreign tax identification number, if any")]
		[DisplayOrder(58)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13i R Foreign ID")]
		[ImportExportExampleData("Recipient's Foreign Tax Identification Number must be a maximum of 22 alpha numeric characters.   Allowable characters are blank, ampersand (&), hyphen (-), comma (,), apostrophe ('), forward slash (/), hashtag (#) and period (.).")]
		[MaxLength (22)]
		string RECIPIENTS_foreign_tax_ID_ {get;set;}

		/// <summary>
		/// Optional text capped at 255 characters.
		/// </summary>
		[ImportExportColumnName("13j LOB code")]
		[DisplayOrder(59)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13j LOB code")]
		[ImportExportExampleData("LOB code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string LOB_code_ {get;set;}

		/// <summary>
		/// Optional, up to 20 characters.
		/// </summary>
		[ImportExportColumnName("13k Recipient's account number")]
		[DisplayOrder(60)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13k R Account Num")]
		[ImportExportExampleData("Recipient's Account Number can contain up to 20 alpha-numeric characters.")]
		[MaxLength (20)]
		string RECIPIENTS_account_number_ {get;set;}

		/// <summary>
		/// Kept as text rather than DateTime, so FieldDataDate formatting does not apply to it as
		/// stored. "YYYYMMDD" is 8 characters, within the cap of 10.
		/// </summary>
		[ImportExportColumnName("13l Recipient’s date of birth")]
		[DisplayOrder(61)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 13i R DOB")]
		[ImportExportExampleData("Recipient’s date of birth must be formatted as YYYYMMDD.")]
		[MaxLength (10)]
		string RECIPIENTS_DOB_ {get;set;}

		/// <summary>
		/// The primary withholding agent lines are optional and carry no IPayer mapping.
		/// </summary>
		[ImportExportColumnName("14a Primary Withholding Agent's Name 1 (if applicable)")]
		[DisplayOrder(62)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 14a PW Agent Name 1")]
		[ImportExportExampleData("Primary Withholding Agent’s Name must contain between 1 and 40 characters.")]
		[MaxLength (40)]
		string Primary_Witholding_Agents_name1_ {get;set;}

		[ImportExportColumnName("14a Primary Withholding Agent's Name 2 (if applicable)")]
		[DisplayOrder(63)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 14a PW Agent Name 2")]
		[ImportExportExampleData("Primary Withholding Agent’s Name must contain between 1 and 40 characters.")]
		[MaxLength (40)]
		string Primary_Witholding_Agents_name2_ {get;set;}

		/// <summary>
		/// Optional EIN with cap 11.
		/// </summary>
		[ImportExportColumnName("14b Primary Withholding Agent's EIN")]
		[DisplayOrder(64)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 14b PW Agent EIN")]
		[ImportExportExampleData("Primary Withholding Agent’s employer identification no. must be 9 numeric digits as   EIN XX-XXXXXXX. ")]
		[MaxLength (11)]
		string Primary_Witholding_Agents_EIN_ {get;set;}

		/// <summary>
		/// Tri-state bool like 7b and 7c; only true would mark the box.
		/// </summary>
		[ImportExportColumnName("15 Check if pro-rata basis reporting")]
		[DisplayOrder(65)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15 Pro-Rata CB")]
		[ImportExportExampleData("\"This field must say TRUE if pro-rata basis reporting.   If not, enter FALSE or leave this field blank.   Blank = FALSE.")]
		bool? Pro_rata_basis_reporting_ {get;set;}

		/// <summary>
		/// Optional EIN with cap 11.
		/// </summary>
		[ImportExportColumnName("15a Intermediary or flow-through entity's EIN, if any")]
		[DisplayOrder(66)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15a I-flow Entity EIN")]
		[ImportExportExampleData("Intermediary or flow-through entity’s EIN must be 9 numeric digits as   EIN XX-XXXXXXX.")]
		[MaxLength (11)]
		string Intermediary_entitys_EIN_ {get;set;}

		/// <summary>
		/// Optional status code; both intermediary status codes may stay null.
		/// </summary>
		[ImportExportColumnName("15b Chapter 3 status code")]
		[DisplayOrder(67)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15b 3 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _15b_Ch3_status_code_ {get;set;}

		[ImportExportColumnName("15c Chapter 4 status code")]
		[DisplayOrder(68)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15c 4 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _15c_Ch4_status_code_ {get;set;}

		/// <summary>
		/// Optional name capped at 40 characters. The allowed character set is example text only.
		/// </summary>
		[ImportExportColumnName("15d Intermediary or flow-through entity's name")]
		[DisplayOrder(69)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15d I-flow Entity Name")]
		[ImportExportExampleData("Intermediary or flow-through entity name must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[MaxLength (40)]
		string Intermediary_entitys_name1_ {get;set;}

		/// <summary>
		/// Optional GIIN capped at 19 characters.
		/// </summary>
		[ImportExportColumnName("15e Intermediary or flow-through entity's GIIN")]
		[DisplayOrder(70)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15e I-flow Entity GIIN")]
		[ImportExportExampleData("Intermediary or flow-through entity’s GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
		[MaxLength (19)]
		string Intermediary_entitys_GIIN_ {get;set;}

		/// <summary>
		/// Neither Required nor capped, so any length passes validation.
		/// </summary>
		[ImportExportColumnName("15f Country code")]
		[DisplayOrder(71)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15f Country Code")]
		[ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.    Reference the Country Codes Tab for valid country codes.")]
		string _15f_Country_code_ {get;set;}

		/// <summary>
		/// Optional, capped at 22 characters.
		/// </summary>
		[ImportExportColumnName("15g Foreign tax identification number, if any")]
		[DisplayOrder(72)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15g Foreign ID ")]
		[ImportExportExampleData("Foreign Tax Identification Number must be a maximum of 22 numeric digits.")]
		[MaxLength (22)]
		string Foreign_tax_ID_ {get;set;}

		/// <summary>
		/// Required with cap 39 while the other intermediary fields are optional, so every record
		/// needs an intermediary street address to pass validation.
		/// </summary>
		[ImportExportColumnName("15h Address (number and street)")]
		[DisplayOrder(73)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 15h St Addr")]
		[ImportExportExampleData("Address must contain between 1 and 40 characters.")]
		[Required][MaxLength (39)]
		string Intermediary_address1_ {get;set;}

		[ImportExportColumnName("15i City or town")]
		[DisplayOrder(74)] [PrintOrder(0)]
		[ImportExportExampleData("City or Town must contain between 1 and 40 characters.    The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[MaxLength (40)]
		string Intermediary_city_ {get;set;}

		[ImportExportColumnName("15i State or province")]
		[DisplayOrder(75)] [PrintOrder(0)]
		[ImportExportExampleData("State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
		string Intermediary_state_ {get;set;}

		[ImportExportColumnName("15i Country")]
		[DisplayOrder(76)] [PrintOrder(0)]
		[ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
		string Intermediary_country_ {get;set;}

		/// <summary>
		/// Cap 9: "12345" and "123456789" both fit.
		/// </summary>
		[ImportExportColumnName("15i ZIP or foreign postal code")]
		[DisplayOrder(77)] [PrintOrder(0)]
		[ImportExportExampleData("ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[MaxLength (9)]
		string Intermediary_zip_code_ {get;set;}

		/// <summary>
		/// None of the box 16 payer fields carry IPayer. The payer-member mappings sit on the
		/// withholding agent fields of box 12 instead.
		/// </summary>
		[ImportExportColumnName("16a Payer's name")]
		[DisplayOrder(78)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 16a Payer Name")]
		[ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
		[MaxLength (40)]
		string Payers_name_ {get;set;}

		/// <summary>
		/// Optional TIN capped at 11 characters.
		/// </summary>
		[ImportExportColumnName("16b Payer's TIN")]
		[DisplayOrder(79)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 16b Payer TIN")]
		[ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an    EIN XX-XXXXXXX,    SSN XXX-XX-XXXX,    or Unknown XXXXXXXXX.")]
		[MaxLength (11)]
		string Payers_TIN_ {get;set;}

		/// <summary>
		/// Optional GIIN capped at 19 characters.
		/// </summary>
		[ImportExportColumnName("16c Payer's GIIN")]
		[DisplayOrder(80)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 16c Payer GIIN")]
		[ImportExportExampleData("Payer's GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
		[MaxLength (19)]
		string Payers_entitys_GIIN_ {get;set;}

		/// <summary>
		/// Optional status codes, like those of box 15.
		/// </summary>
		[ImportExportColumnName("16d Chapter 3 status code")]
		[DisplayOrder(81)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 16d 3 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _16d_Ch3_status_code_ {get;set;}

		[ImportExportColumnName("16e Chapter 4 status code")]
		[DisplayOrder(82)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 16e 4 Stat Code")]
		[ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
		[MaxLength (255)]
		string _16e_Ch4_status_code_ {get;set;}

		/// <summary>
		/// Optional amount; null passes validation.
		/// </summary>
		[ImportExportColumnName("17a State income tax withheld")]
		[DisplayOrder(83)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 17a State Amount")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		decimal? State_income_tax_withheld_ {get;set;}

		/// <summary>
		/// Optional text with cap 12.
		/// </summary>
		[ImportExportColumnName("17b Payer's state tax no.")]
		[DisplayOrder(84)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 17b Payer St ID")]
		[ImportExportExampleData("Maximum alpha numeric characters allowed is 10.")]
		[MaxLength (12)]
		string Payers_state_tax_no_ {get;set;}

		/// <summary>
		/// No length cap, so the two-letter rule is example text only.
		/// </summary>
		[ImportExportColumnName("17c Name of state")]
		[DisplayOrder(85)] [PrintOrder(0)]
		[SbaPrintColumnName("Box 17c State")]
		[ImportExportExampleData("State Code must contain only 2 alpha characters.")]
		string Name_of_state_ {get;set;}

		/// <summary>
		/// Kept as text, so leading zeros in the identifier survive. Required and MaxLength(20) are
		/// the only checks.
		/// </summary>
		[ImportExportColumnName("UNIQUE FORM IDENTIFIER")]
		[DisplayOrder(86)] [PrintOrder(0)]
		[SbaPrintColumnName("Unique Identifier")]
		[ImportExportExampleData("Numeric field, 10 digits")]
		[Required][MaxLength (20)]
		string Unique_Identifier_ {get;set;}

		#endregion
	}
}
