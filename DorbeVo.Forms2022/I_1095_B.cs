/*
 * Declares the 2022 1095-B record as an interface of properties, one per spreadsheet column, plus
 * a single method. The attributes on each member give its column header, its place in
 * DisplayOrder, its guidance text and its print column. Required, MaxLength and ForceUppercase set
 * the value rules, so System.ComponentModel.DataAnnotations supplies the checks and
 * System.Collections.Generic supplies the List returned by StateFilingList. Issuer fields bind to
 * payer data through IPayer keys and responsible-individual fields through IRecipient keys, while
 * Part II, the eighteen covered-individual blocks and the two flags carry no such key. Get-only
 * combined members have no setter, so the implementing type produces their values.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// This interface holds the 2022 1095-B fields. Each member's attributes give its spreadsheet
    /// header, its on-screen position, its guidance text and its print column. Required, MaxLength
    /// and ForceUppercase mark the rules for its value. Member DisplayOrder values run from 0 to
    /// 364 with no gap and no repeat, so a field added in the middle means renumbering every member
    /// after it. PrintOrder is 0 on every member, so it sets no order among them. The
    /// DisplayOrder(31) on the type is a separate sequence from the member values.
    /// </summary>
    [FormType("1095-B")]
    [FormYear(2022)]
    [DataInterface]
    [ImportExportTitle("1095-B")]
    [DisplayOrder(31)]
    public interface I_1095_B : IId
    {
        /// <summary>
        /// Get-only, so no import or edit can assign it through this interface; the implementing
        /// type supplies the value. The empty example text suits a column with no setter.
        /// DisplayOrder 0 puts it ahead of every entered field.
        /// </summary>
        [ImportExportColumnName("Combined Employer Address")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
		[MaxLength(500)]
		string Combined_Employer_Address_ { get; }

		/// <summary>
		/// Issuer block, DisplayOrder 1 to 10. The IPayer string ties the field to a payer entry by
		/// name, and the compiler does not check that string, so a misspelling is not caught at
		/// build time. Required rejects null, empty and whitespace-only text once DataAnnotations
		/// validation runs. MaxLength(11) covers the guidance format XX-XXXXXXX, which is 9 digits
		/// plus one hyphen, or 10 characters.
		/// </summary>
		[IPayer("TinNumber")]
        [ImportExportColumnName("17 Issuer 's Employer identification number (EIN)")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
        [SbaPrintColumnName("I-TIN")]
        [Required]
		[MaxLength(11)]
		string Issuer_EIN_ { get; set; }

		/// <summary>
		/// The header text includes a double space and a space-free apostrophe exactly as written
		/// here. MaxLength(250) bounds the stored value. The 1 to 40 character range in the
		/// guidance is a separate rule that this attribute does not check.
		/// </summary>
		[IPayer("Name")]
        [ImportExportColumnName("16 Issuer's  name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("I-Name 1")]
        [Required]
		[MaxLength(250)]
		string Issuer_Name_ { get; set; }

		/// <summary>
		/// Required street line for the issuer at DisplayOrder 3. A blank cell fails Required,
		/// while text of 41 to 250 characters still passes MaxLength even though the guidance stops
		/// at 40. Only a value of 251 characters or more fails the attribute.
		/// </summary>
		[IPayer("StreetAddress")]
        [ImportExportColumnName("19 Street address 1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("I-Addr Line 1")]
        [Required]
		[MaxLength(250)]
		string Issuer_Address_ { get; set; }

		/// <summary>
		/// Optional: with no Required, null or empty text passes, and MaxLength treats null as
		/// valid.
		/// </summary>
		[IPayer("StreetAddress2")]
        [ImportExportColumnName("19 Street address 2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("I-Addr Line 2")]
        [MaxLength(250)]
		string Issuer_Address2_ { get; set; }

		/// <summary>
		/// MaxLength(60) is the only attribute limit. The 40-character range and the ban on dashes,
		/// slashes, periods and commas given in the guidance are not expressed by any attribute
		/// here.
		/// </summary>
		[IPayer("City")]
        [ImportExportColumnName("20 City or Town")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("I-City")]
        [Required]
		[MaxLength(60)]
		string Issuer_City_town_ { get; set; }

		/// <summary>
		/// The guidance asks for two letters, while MaxLength(25) accepts longer text, so the
		/// two-letter rule is not enforced by this attribute.
		/// </summary>
		[IPayer("State")]
        [ImportExportColumnName("21 State or province")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("I-State")]
        [Required]
		[ForceUppercase]
		[MaxLength(25)]
		string Issuer_State_province_ { get; set; }

		/// <summary>
		/// A 9-digit ZIP written with a hyphen after the fifth digit, XXXXX-XXXX, is 10 characters,
		/// within the 15 allowed.
		/// </summary>
		[IPayer("PostalCode")]
        [ImportExportColumnName("22 ZIP or foreign postal code")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("I-Zip")]
        [Required]
		[MaxLength(15)]
		string Issuer_Zipcode_ { get; set; }

		/// <summary>
		/// The guidance fixes the issuer country to US, which is 2 characters under a 15-character
		/// cap.
		/// </summary>
		[IPayer("Country")]
        [ImportExportColumnName("22 Country")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("I-Country")]
        [Required]
		[ForceUppercase]
		[MaxLength(15)]
		string Issuer_Country_code_ { get; set; }

		/// <summary>
		/// Ten digits written as XXX-XXX-XXXX make 12 characters, within 25. The guidance says
		/// hyphens are added after import when they are left out.
		/// </summary>
		[IPayer("PhoneNumber")]
        [ImportExportColumnName("18 Telephone Number")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("I-Phone")]
        [Required]
		[MaxLength(25)]
		string Issuer_Telephone_ { get; set; }

		/// <summary>
		/// Optional. The header text "Email" is the same as that of Responsible_Email_
		/// (DisplayOrder 24), so the header alone does not tell the two columns apart.
		/// </summary>
		[IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part III If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
		[MaxLength(250)]
		string Issuer_Email_ { get; set; }

		/// <summary>
		/// Responsible individual block, DisplayOrder 11 to 24, bound through IRecipient keys. The
		/// guidance format XXX-XX-XXXX is exactly 11 characters, so MaxLength(11) leaves no spare
		/// room for extra spaces or separators.
		/// </summary>
		[IRecipient("TinNumber")]
        [ImportExportColumnName("2 Responsible Individual Social Security Number")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX.")]
        [SbaPrintColumnName("R-TIN")]
		[MaxLength(11)]
		string SSN_TIN_ { get; set; }

		/// <summary>
		/// Optional, for a company entered in the last name. The 250 limit is wider than the 1 to
		/// 40 range in the guidance.
		/// </summary>
		[IRecipient("FirstName")]
        [ImportExportColumnName("1 Responsible Individual First Name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-First name")]
		[MaxLength(250)]
		string First_name_ { get; set; }

		/// <summary>
		/// Optional. The guidance asks for a single letter, which MaxLength(20) does not limit to
		/// one.
		/// </summary>
		[IRecipient("MiddleName")]
        [ImportExportColumnName("1 Responsible Individual Middle Name")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Middle Initial must contain 1 alpha character.")]
		[MaxLength(20)]
		string Middle_name_ { get; set; }

		/// <summary>
		/// The only responsible-individual name part that is Required. That fits the guidance that
		/// a company goes here with First_name_ left blank. MaxLength(40) matches the guidance's
		/// upper bound, unlike First_name_, which allows 250. The allowed character set in the
		/// guidance is not checked by any attribute here.
		/// </summary>
		[IRecipient("LastName")]
        [ImportExportColumnName("1 Responsible Individual Last Name")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank.")]
        [SbaPrintColumnName("R-Last name")]
        [Required]
		[MaxLength(40)]
		string Last_name_ { get; set; }

		/// <summary>
		/// Nullable and not Required, and it has no IRecipient key. The header ties it to the case
		/// where no SSN or other TIN is available. The guidance format is MM/DD/YYYY.
		/// </summary>
		[ImportExportColumnName("3 Responsible Individual Date of Birth (If SSN or other TIN is not available)")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("R-DOB")]
		DateTime? Date_of_birth_ { get; set; }

		/// <summary>
		/// This field has neither an IRecipient key nor a print column name. The guidance caps it
		/// at 4 characters, while MaxLength allows 25.
		/// </summary>
		[ImportExportColumnName("Responsible Individual's suffix")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[MaxLength(25)]
		string Suffix_ { get; set; }

		/// <summary>
		/// IRecipient uses the key "StreetAddress1" here, while IPayer uses "StreetAddress" for the
		/// issuer. Each key is matched as written.
		/// </summary>
		[IRecipient("StreetAddress1")]
        [ImportExportColumnName("4 Street address 1 (including apartment no.)")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required]
		[MaxLength(250)]
		string Responsible_Address_ { get; set; }

		/// <summary>
		/// Optional: null or empty passes, matching "may contain" in the guidance.
		/// </summary>
		[IRecipient("StreetAddress2")]
        [ImportExportColumnName("4 Street address 2")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
		string Responsible_Address_2_ { get; set; }

		/// <summary>
		/// Required with MaxLength(60). The 40-character range and the special-character ban in the
		/// guidance are not attribute rules.
		/// </summary>
		[IRecipient("City")]
        [ImportExportColumnName("5 City or Town")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required]
		[MaxLength(60)]
		string Responsible_City_town_ { get; set; }

		/// <summary>
		/// MaxLength is 17 here, not the 25 used for the issuer and employer state. The guidance
		/// limits the value to two letters from the State Codes tab.
		/// </summary>
		[IRecipient("State")]
        [ImportExportColumnName("6 State or province")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required]
		[ForceUppercase]
		[MaxLength(17)]
		string Responsible_State_province_ { get; set; }

		/// <summary>
		/// XXXXX-XXXX is 10 characters, inside the 15 allowed. A foreign postal code uses the same
		/// field.
		/// </summary>
		[IRecipient("PostalCode")]
        [ImportExportColumnName("7 ZIP or foreign postal code")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required]
		[MaxLength(15)]
		string Responsible_Zipcode_ { get; set; }

		/// <summary>
		/// Required. The guidance asks for a two-letter code from the Country Codes tab, while
		/// MaxLength(100) bounds only length.
		/// </summary>
		[IRecipient("Country")]
        [ImportExportColumnName("7 Country")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required]
		[ForceUppercase]
		[MaxLength(100)]
		string Responsible_Country_code_ { get; set; }

		/// <summary>
		/// Optional, unlike Issuer_Telephone_. Ten digits with hyphens, XXX-XXX-XXXX, is 12
		/// characters, within 25.
		/// </summary>
		[IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[MaxLength(25)]
		string Responsible_Phone_ { get; set; }

		/// <summary>
		/// Optional. The guidance says a value here leads to an email asking the person's consent
		/// to electronic delivery, and with consent no paper copy is mailed.
		/// </summary>
		[IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("If an employee email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
		[MaxLength(250)]
		string Responsible_Email_ { get; set; }

		/// <summary>
		/// Required and marked ForceUppercase. The guidance lists codes A to G and says the code
		/// chosen decides whether Part II (DisplayOrder 26 to 33) is completed. No attribute here
		/// checks that the value is one of those codes; MaxLength(60) only bounds its length.
		/// </summary>
		[ImportExportColumnName("8 Origin of the Health Coverage")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part I Origin of the Health Coverage is one of the following: A, B, C, D, E, F and G. Insurance companies entering codes A or B on line 8 will complete Part II. Employers reporting self-insured group health plan coverage on Form 1095-B, except for an individual coverage HRA, enter code B on line 8, but don't complete Part II. If you entered code B for self-insured coverage, skip Part II and go to Part III.")]
        [SbaPrintColumnName("Policy Origin")]
        [Required]
		[ForceUppercase]
		[MaxLength(60)]
		string Origin_health_cover_ { get; set; }

		/// <summary>
		/// Part II block, DisplayOrder 26 to 33. None of these members carries Required, and none
		/// carries an IPayer or IRecipient key. Per the Origin guidance, Part II is filled only for
		/// some origin codes, so whether these values must be present depends on
		/// Origin_health_cover_ rather than on an attribute.
		/// </summary>
		[ImportExportColumnName("10 Employer Name")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer's First Name is a required field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("P-Name 1")]
		[MaxLength(250)]
		string Employer_Name_ { get; set; }

		/// <summary>
		/// The header text contains a double space as written. XX-XXXXXXX is 10 characters, within
		/// MaxLength(11).
		/// </summary>
		[ImportExportColumnName("11  Employer Identification Number (EIN)")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer Identification Number must be 9 numeric digits and include hypen(s).  Format as XX-XXXXXXX.")]
        [SbaPrintColumnName("P-TIN")]
		[MaxLength(11)]
		string Employer_ID_EIN_ { get; set; }

		/// <summary>
		/// This field is not marked Required, though the guidance calls it required. Whether it
		/// must be filled follows the origin code.
		/// </summary>
		[ImportExportColumnName("12 Employer Street Address Line 1")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer Address is a required field and must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
		[MaxLength(250)]
		string Employer_Address_ { get; set; }

		/// <summary>
		/// Optional second line of the Part II employer address at DisplayOrder 29. Null or empty
		/// passes, and MaxLength(250) is wider than the 40 characters in the guidance.
		/// </summary>
		[ImportExportColumnName("12 Employer Street Address Line 2")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer Address Line 2 can contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
		[MaxLength(250)]
		string Employer_Address_2_ { get; set; }

		/// <summary>
		/// The guidance range is 1 to 29 characters, while MaxLength allows 60. Neither the range
		/// nor the special-character ban is checked by an attribute.
		/// </summary>
		[ImportExportColumnName("13 Employer City or Town")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer City is a required field and must contain between 1 and 29 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
		[MaxLength(60)]
		string Employer_City_town_ { get; set; }

		/// <summary>
		/// ForceUppercase with MaxLength(25). The two-letter rule comes from the guidance only.
		/// </summary>
		[ImportExportColumnName("14 Employer State or province")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer State is a required field and must contain only 2 alpha characters.")]
        [SbaPrintColumnName("P-State")]
		[ForceUppercase]
		[MaxLength(25)]
		string Employer_State_province_ { get; set; }

		/// <summary>
		/// ForceUppercase with MaxLength(100). The guidance points to the Country Codes tab for the
		/// two-letter value.
		/// </summary>
		[ImportExportColumnName("15 Employer Country")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employee's Country must contain only 2 alpha characters. Acceptable country codes are listed on the tab \"Country Codes.\"")]
        [SbaPrintColumnName("P-Country")]
		[ForceUppercase]
		[MaxLength(100)]
		string Employer_Country_code_ { get; set; }

		/// <summary>
		/// Five digits, or nine written XXXXX-XXXX (10 characters), fit within 15.
		/// </summary>
		[ImportExportColumnName("15 Employer ZIP or foreign postal code")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("Part II Employer ZIP is a required field and must only contain 5 or 9 numeric characters including a hyphen (-).")]
        [SbaPrintColumnName("P-Zip")]
		[MaxLength(15)]
		string Employer_ZIP_code_ { get; set; }

		/// <summary>
		/// Opens covered-individual block 1. Block n starts at DisplayOrder 34 + 18 × (n − 1) and
		/// spans 18 members: three name parts, TIN, date of birth, the all-12 box and twelve
		/// months. Block 18 therefore ends at 34 + 18 × 17 + 17 = 357. The header line number is 22
		/// + n, here 23. No member of any block is Required, so an unused block stays null.
		/// MaxLength(40) matches the guidance's upper bound, but an empty string still passes
		/// because the 1-character minimum is not an attribute.
		/// </summary>
		[ImportExportColumnName("23a Covered Individual 1 First Name")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C1-First Name")]
		[MaxLength(40)]
		string Covered_FirstName1_ { get; set; }

		/// <summary>
		/// The guidance allows one letter, while MaxLength(40) accepts more.
		/// </summary>
		[ImportExportColumnName("23a Covered Individual 1 Middle Initial")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C1-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial1_ { get; set; }

		/// <summary>
		/// Optional. The print column name follows the C{n}- prefix used by the first and middle
		/// name.
		/// </summary>
		[ImportExportColumnName("23a Covered Individual 1 Last Name")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C1-Last Name")]

		[MaxLength(40)]
		string Covered_LastName1_ { get; set; }

		/// <summary>
		/// XXX-XX-XXXX is exactly 11 characters, the full MaxLength. The print names switch here to
		/// the "C-TIN n" pattern, with the number at the end.
		/// </summary>
		[ImportExportColumnName("23b Covered Individual 1 SSN or other TIN")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 1")]
		[MaxLength(11)]
		string Covered_SSN_TIN1_ { get; set; }

		/// <summary>
		/// Nullable, so a blank cell holds no date. The guidance format is MM/DD/YYYY.
		/// </summary>
		[ImportExportColumnName("23c Covered Individual 1 Date of Birth")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 1")]
		DateTime? Covered_DOB1_ { get; set; }

		/// <summary>
		/// A separate nullable bool at DisplayOrder 39. No attribute links it to the twelve month
		/// fields that follow, so it and they can hold conflicting values.
		/// </summary>
		[ImportExportColumnName("23d Months of Coverage 1 All 12 Months")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 1")]
		bool? Covered_all_12_months1_ { get; set; }

		/// <summary>
		/// Month m of block n sits at DisplayOrder 34 + 18 × (n − 1) + 5 + m. Here January is 34 +
		/// 0 + 5 + 1 = 40 and December is 51. The field is nullable, so a blank cell and FALSE are
		/// distinct values, though the guidance says both leave the box unchecked.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 January")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 1")]
		bool? Jan1_ { get; set; }

		/// <summary>
		/// February of block 1, at 34 + 0 + 5 + 2 = 41. Its print column is "C-Feb 1", and every
		/// month column follows the pattern "C-Mon n".
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 February")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 1")]
		bool? Feb1_ { get; set; }

		/// <summary>
		/// March of block 1, DisplayOrder 42. As a nullable bool it can hold null, true or false,
		/// so a blank and an explicit FALSE are kept apart even though the guidance treats both as
		/// unchecked.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 March")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 1")]
		bool? Mar1_ { get; set; }

		/// <summary>
		/// April of block 1, DisplayOrder 43. It is set independently of Covered_all_12_months1_,
		/// so no attribute stops April from being false while the all-12 box is true.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 April")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 1")]
		bool? Apr1_ { get; set; }

		/// <summary>
		/// May of block 1, at 34 + 5 + 5 = 44. It is not Required, so leaving the cell blank never
		/// fails validation.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 May")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 1")]
		bool? May1_ { get; set; }

		/// <summary>
		/// June of block 1, DisplayOrder 45, the sixth month and the midpoint of the twelve month
		/// members.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 June")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 1")]
		bool? Jun1_ { get; set; }

		/// <summary>
		/// July of block 1, at 34 + 5 + 7 = 46. Its print name is "C-Jul 1".
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 July")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 1")]
		bool? Jul1_ { get; set; }

		/// <summary>
		/// August of block 1, DisplayOrder 47. Like every month field it has no MaxLength, because
		/// that attribute applies to strings and collections, not to bool.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 August")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 1")]
		bool? Aug1_ { get; set; }

		/// <summary>
		/// September of block 1, at 34 + 5 + 9 = 48.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 September")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 1")]
		bool? Sep1_ { get; set; }

		/// <summary>
		/// October of block 1, DisplayOrder 49. Null remains distinct from false here too.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 October")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 1")]
		bool? Oct1_ { get; set; }

		/// <summary>
		/// November of block 1, DisplayOrder 50, one step before the block's last member.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 November")]
        [DisplayOrder(50)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 1")]
		bool? Nov1_ { get; set; }

		/// <summary>
		/// December ends block 1 at 51. The next member, Covered_FirstName2_, opens block 2 at 51 +
		/// 1 = 52, which equals 34 + 18 × 1.
		/// </summary>
		[ImportExportColumnName("23e Months of Coverage 1 December")]
        [DisplayOrder(51)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 1")]
		bool? Dec1_ { get; set; }

		[ImportExportColumnName("24a Covered Individual 2 First Name")]
        [DisplayOrder(52)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C2-First Name")]
		[MaxLength(40)]
		string Covered_FirstName2_ { get; set; }

		/// <summary>
		/// Middle initial of block 2 at 52 + 1 = 53. The guidance asks for one letter, while
		/// MaxLength(40) accepts up to 40.
		/// </summary>
		[ImportExportColumnName("24a Covered Individual 2 Middle Initial")]
        [DisplayOrder(53)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C2-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial2_ { get; set; }

		/// <summary>
		/// Last name of block 2 at 52 + 2 = 54. The blank line before MaxLength does not detach it,
		/// since attributes attach to the next declaration whatever the spacing.
		/// </summary>
		[ImportExportColumnName("24a Covered Individual 2 Last Name")]
        [DisplayOrder(54)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C2-Last Name")]

		[MaxLength(40)]
		string Covered_LastName2_ { get; set; }

		/// <summary>
		/// Format XXX-XX-XXXX fills all 11 characters.
		/// </summary>
		[ImportExportColumnName("24b Covered Individual 2 SSN or other TIN")]
        [DisplayOrder(55)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 2")]
		[MaxLength(11)]
		string Covered_SSN_TIN2_ { get; set; }

		/// <summary>
		/// Date of birth of block 2 at 52 + 4 = 56, nullable so a blank cell stores no date. No
		/// MaxLength applies, because the value is a DateTime and not text.
		/// </summary>
		[ImportExportColumnName("24c Covered Individual 2 Date of Birth")]
        [DisplayOrder(56)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 2")]
		DateTime? Covered_DOB2_ { get; set; }

		/// <summary>
		/// All-12 box at 52 + 5 = 57. It is independent of the month fields below.
		/// </summary>
		[ImportExportColumnName("24d Months of Coverage 2 All 12 Months")]
        [DisplayOrder(57)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 2")]
		bool? Covered_all_12_months2_ { get; set; }

		/// <summary>
		/// January is 52 + 6 = 58 and December 69, one DisplayOrder per month.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 January")]
        [DisplayOrder(58)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 2")]
		bool? Jan2_ { get; set; }

		/// <summary>
		/// February of block 2, at 52 + 5 + 2 = 59. Print column "C-Feb 2".
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 February")]
        [DisplayOrder(59)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 2")]
		bool? Feb2_ { get; set; }

		/// <summary>
		/// March of block 2, DisplayOrder 60. A blank cell and FALSE are separate values in a
		/// nullable bool.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 March")]
        [DisplayOrder(60)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 2")]
		bool? Mar2_ { get; set; }

		/// <summary>
		/// April of block 2, DisplayOrder 61. It is not tied to Covered_all_12_months2_ by any
		/// attribute.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 April")]
        [DisplayOrder(61)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 2")]
		bool? Apr2_ { get; set; }

		/// <summary>
		/// May of block 2, at 52 + 5 + 5 = 62. Not Required.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 May")]
        [DisplayOrder(62)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 2")]
		bool? May2_ { get; set; }

		/// <summary>
		/// June of block 2, DisplayOrder 63.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 June")]
        [DisplayOrder(63)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 2")]
		bool? Jun2_ { get; set; }

		/// <summary>
		/// July of block 2, at 52 + 5 + 7 = 64. Print column "C-Jul 2".
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 July")]
        [DisplayOrder(64)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 2")]
		bool? Jul2_ { get; set; }

		/// <summary>
		/// August of block 2, DisplayOrder 65. As a bool it carries no length rule.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 August")]
        [DisplayOrder(65)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 2")]
		bool? Aug2_ { get; set; }

		/// <summary>
		/// September of block 2, at 52 + 5 + 9 = 66.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 September")]
        [DisplayOrder(66)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 2")]
		bool? Sep2_ { get; set; }

		/// <summary>
		/// October of block 2, DisplayOrder 67.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 October")]
        [DisplayOrder(67)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 2")]
		bool? Oct2_ { get; set; }

		/// <summary>
		/// November of block 2, DisplayOrder 68.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 November")]
        [DisplayOrder(68)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 2")]
		bool? Nov2_ { get; set; }

		/// <summary>
		/// December closes block 2 at 69. Block 3 begins at 69 + 1 = 70.
		/// </summary>
		[ImportExportColumnName("24e Months of Coverage 2 December")]
        [DisplayOrder(69)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 2")]
		bool? Dec2_ { get; set; }

		[ImportExportColumnName("25a Covered Individual 3 First Name")]
        [DisplayOrder(70)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C3-First Name")]
		[MaxLength(40)]
		string Covered_FirstName3_ { get; set; }

		/// <summary>
		/// Middle initial of block 3 at 71. MaxLength(40) does not enforce the one-letter rule in
		/// the guidance.
		/// </summary>
		[ImportExportColumnName("25a Covered Individual 3 Middle Initial")]
        [DisplayOrder(71)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C3-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial3_ { get; set; }

		/// <summary>
		/// Last name of block 3 at 70 + 2 = 72. Optional with MaxLength(40). The character-set rule
		/// in the guidance is not an attribute.
		/// </summary>
		[ImportExportColumnName("25a Covered Individual 3 Last Name")]
        [DisplayOrder(72)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C3-Last Name")]

		[MaxLength(40)]
		string Covered_LastName3_ { get; set; }

		/// <summary>
		/// 9 digits plus 2 hyphens give 11 characters, the MaxLength.
		/// </summary>
		[ImportExportColumnName("25b Covered Individual 3 SSN or other TIN")]
        [DisplayOrder(73)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 3")]
		[MaxLength(11)]
		string Covered_SSN_TIN3_ { get; set; }

		/// <summary>
		/// Date of birth of block 3 at 70 + 4 = 74. It is nullable and has print column "C-DOB 3",
		/// with the number at the end as in the TIN column.
		/// </summary>
		[ImportExportColumnName("25c Covered Individual 3 Date of Birth")]
        [DisplayOrder(74)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 3")]
		DateTime? Covered_DOB3_ { get; set; }

		/// <summary>
		/// All-12 box at 70 + 5 = 75, with no attribute tie to the months.
		/// </summary>
		[ImportExportColumnName("25d Months of Coverage 3 All 12 Months")]
        [DisplayOrder(75)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 3")]
		bool? Covered_all_12_months3_ { get; set; }

		/// <summary>
		/// January at 76 through December at 87.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 January")]
        [DisplayOrder(76)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 3")]
		bool? Jan3_ { get; set; }

		/// <summary>
		/// February of block 3, at 70 + 5 + 2 = 77. Print column "C-Feb 3".
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 February")]
        [DisplayOrder(77)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 3")]
		bool? Feb3_ { get; set; }

		/// <summary>
		/// March of block 3, DisplayOrder 78. Null, true and false are three distinct states.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 March")]
        [DisplayOrder(78)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 3")]
		bool? Mar3_ { get; set; }

		/// <summary>
		/// April of block 3, DisplayOrder 79. It is independent of the all-12 box at 75.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 April")]
        [DisplayOrder(79)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 3")]
		bool? Apr3_ { get; set; }

		/// <summary>
		/// May of block 3, at 70 + 5 + 5 = 80.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 May")]
        [DisplayOrder(80)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 3")]
		bool? May3_ { get; set; }

		/// <summary>
		/// June of block 3, DisplayOrder 81. Not Required.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 June")]
        [DisplayOrder(81)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 3")]
		bool? Jun3_ { get; set; }

		/// <summary>
		/// July of block 3, at 70 + 5 + 7 = 82.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 July")]
        [DisplayOrder(82)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 3")]
		bool? Jul3_ { get; set; }

		/// <summary>
		/// August of block 3, DisplayOrder 83.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 August")]
        [DisplayOrder(83)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 3")]
		bool? Aug3_ { get; set; }

		/// <summary>
		/// September of block 3, at 70 + 5 + 9 = 84.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 September")]
        [DisplayOrder(84)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 3")]
		bool? Sep3_ { get; set; }

		/// <summary>
		/// October of block 3, DisplayOrder 85.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 October")]
        [DisplayOrder(85)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 3")]
		bool? Oct3_ { get; set; }

		/// <summary>
		/// November of block 3, DisplayOrder 86.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 November")]
        [DisplayOrder(86)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 3")]
		bool? Nov3_ { get; set; }

		/// <summary>
		/// December closes block 3 at 87, leaving 88 for block 4.
		/// </summary>
		[ImportExportColumnName("25e Months of Coverage 3 December")]
        [DisplayOrder(87)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 3")]
		bool? Dec3_ { get; set; }

		[ImportExportColumnName("26a Covered Individual 4 First Name")]
        [DisplayOrder(88)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C4-First Name")]
		[MaxLength(40)]
		string Covered_FirstName4_ { get; set; }

		/// <summary>
		/// Middle initial of block 4 at 89. One letter is asked for, but up to 40 are accepted by
		/// the attribute.
		/// </summary>
		[ImportExportColumnName("26a Covered Individual 4 Middle Initial")]
        [DisplayOrder(89)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C4-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial4_ { get; set; }

		/// <summary>
		/// Last name of block 4 at 88 + 2 = 90. Optional with a 40-character cap.
		/// </summary>
		[ImportExportColumnName("26a Covered Individual 4 Last Name")]
        [DisplayOrder(90)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C4-Last Name")]

		[MaxLength(40)]
		string Covered_LastName4_ { get; set; }

		/// <summary>
		/// XXX-XX-XXXX uses the full 11 characters allowed.
		/// </summary>
		[ImportExportColumnName("26b Covered Individual 4 SSN or other TIN")]
        [DisplayOrder(91)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 4")]
		[MaxLength(11)]
		string Covered_SSN_TIN4_ { get; set; }

		/// <summary>
		/// Date of birth of block 4 at 88 + 4 = 92. Nullable, so it carries no date when the cell
		/// is blank.
		/// </summary>
		[ImportExportColumnName("26c Covered Individual 4 Date of Birth")]
        [DisplayOrder(92)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 4")]
		DateTime? Covered_DOB4_ { get; set; }

		/// <summary>
		/// All-12 box at 88 + 5 = 93.
		/// </summary>
		[ImportExportColumnName("26d Months of Coverage 4 All 12 Months")]
        [DisplayOrder(93)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 4")]
		bool? Covered_all_12_months4_ { get; set; }

		/// <summary>
		/// January at 94 through December at 105.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 January")]
        [DisplayOrder(94)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 4")]
		bool? Jan4_ { get; set; }

		/// <summary>
		/// February of block 4, at 88 + 5 + 2 = 95. Print column "C-Feb 4".
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 February")]
        [DisplayOrder(95)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 4")]
		bool? Feb4_ { get; set; }

		/// <summary>
		/// March of block 4, DisplayOrder 96. A nullable bool keeps a blank apart from FALSE.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 March")]
        [DisplayOrder(96)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 4")]
		bool? Mar4_ { get; set; }

		/// <summary>
		/// April of block 4, DisplayOrder 97. No attribute ties it to the all-12 box at 93.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 April")]
        [DisplayOrder(97)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 4")]
		bool? Apr4_ { get; set; }

		/// <summary>
		/// May of block 4, at 88 + 5 + 5 = 98.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 May")]
        [DisplayOrder(98)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 4")]
		bool? May4_ { get; set; }

		/// <summary>
		/// June of block 4, DisplayOrder 99.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 June")]
        [DisplayOrder(99)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 4")]
		bool? Jun4_ { get; set; }

		/// <summary>
		/// July of block 4, at 88 + 5 + 7 = 100, where DisplayOrder first reaches three digits.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 July")]
        [DisplayOrder(100)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 4")]
		bool? Jul4_ { get; set; }

		/// <summary>
		/// August of block 4, DisplayOrder 101.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 August")]
        [DisplayOrder(101)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 4")]
		bool? Aug4_ { get; set; }

		/// <summary>
		/// September of block 4, at 88 + 5 + 9 = 102.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 September")]
        [DisplayOrder(102)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 4")]
		bool? Sep4_ { get; set; }

		/// <summary>
		/// October of block 4, DisplayOrder 103.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 October")]
        [DisplayOrder(103)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 4")]
		bool? Oct4_ { get; set; }

		/// <summary>
		/// November of block 4, DisplayOrder 104.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 November")]
        [DisplayOrder(104)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 4")]
		bool? Nov4_ { get; set; }

		/// <summary>
		/// December closes block 4 at 105. Block 5 starts at 106.
		/// </summary>
		[ImportExportColumnName("26e Months of Coverage 4 December")]
        [DisplayOrder(105)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 4")]
		bool? Dec4_ { get; set; }

		[ImportExportColumnName("27a Covered Individual 5 First Name")]
        [DisplayOrder(106)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C5-First Name")]
		[MaxLength(40)]
		string Covered_FirstName5_ { get; set; }

		/// <summary>
		/// Middle initial of block 5 at 107, with MaxLength(40) in place of the one letter in the
		/// guidance.
		/// </summary>
		[ImportExportColumnName("27a Covered Individual 5 Middle Initial")]
        [DisplayOrder(107)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C5-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial5_ { get; set; }

		/// <summary>
		/// Last name of block 5 at 106 + 2 = 108. Optional and capped at 40.
		/// </summary>
		[ImportExportColumnName("27a Covered Individual 5 Last Name")]
        [DisplayOrder(108)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C5-Last Name")]

		[MaxLength(40)]
		string Covered_LastName5_ { get; set; }

		/// <summary>
		/// 11 characters with hyphens, matching MaxLength(11).
		/// </summary>
		[ImportExportColumnName("27b Covered Individual 5 SSN or other TIN")]
        [DisplayOrder(109)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 5")]
		[MaxLength(11)]
		string Covered_SSN_TIN5_ { get; set; }

		/// <summary>
		/// Date of birth of block 5 at 106 + 4 = 110. Nullable; print column "C-DOB 5".
		/// </summary>
		[ImportExportColumnName("27c Covered Individual 5 Date of Birth")]
        [DisplayOrder(110)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 5")]
		DateTime? Covered_DOB5_ { get; set; }

		/// <summary>
		/// All-12 box at 106 + 5 = 111.
		/// </summary>
		[ImportExportColumnName("27d Months of Coverage 5 All 12 Months")]
        [DisplayOrder(111)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 5")]
		bool? Covered_all_12_months5_ { get; set; }

		/// <summary>
		/// January at 112 through December at 123.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 January")]
        [DisplayOrder(112)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 5")]
		bool? Jan5_ { get; set; }

		/// <summary>
		/// February of block 5, at 106 + 5 + 2 = 113. Print column "C-Feb 5".
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 February")]
        [DisplayOrder(113)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 5")]
		bool? Feb5_ { get; set; }

		/// <summary>
		/// March of block 5, DisplayOrder 114. Null and false are distinct.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 March")]
        [DisplayOrder(114)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 5")]
		bool? Mar5_ { get; set; }

		/// <summary>
		/// April of block 5, DisplayOrder 115. Set independently of the all-12 box at 111.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 April")]
        [DisplayOrder(115)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 5")]
		bool? Apr5_ { get; set; }

		/// <summary>
		/// May of block 5, at 106 + 5 + 5 = 116. Print column "C-May 5".
		/// </summary>
		[ImportExportColumnName("27a Months of Coverage 5 May")]
        [DisplayOrder(116)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 5")]
		bool? May5_ { get; set; }

		/// <summary>
		/// June of block 5, DisplayOrder 117.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 June")]
        [DisplayOrder(117)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 5")]
		bool? Jun5_ { get; set; }

		/// <summary>
		/// July of block 5, at 106 + 5 + 7 = 118.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 July")]
        [DisplayOrder(118)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 5")]
		bool? Jul5_ { get; set; }

		/// <summary>
		/// August of block 5, DisplayOrder 119.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 August")]
        [DisplayOrder(119)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 5")]
		bool? Aug5_ { get; set; }

		/// <summary>
		/// September of block 5, at 106 + 5 + 9 = 120.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 September")]
        [DisplayOrder(120)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 5")]
		bool? Sep5_ { get; set; }

		/// <summary>
		/// October of block 5, DisplayOrder 121.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 October")]
        [DisplayOrder(121)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 5")]
		bool? Oct5_ { get; set; }

		/// <summary>
		/// November of block 5, DisplayOrder 122.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 November")]
        [DisplayOrder(122)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 5")]
		bool? Nov5_ { get; set; }

		/// <summary>
		/// December closes block 5 at 123, and block 6 starts at 124.
		/// </summary>
		[ImportExportColumnName("27e Months of Coverage 5 December")]
        [DisplayOrder(123)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 5")]
		bool? Dec5_ { get; set; }

		[ImportExportColumnName("28a Covered Individual 6 First Name")]
        [DisplayOrder(124)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C6-First Name")]
		[MaxLength(40)]
		string Covered_FirstName6_ { get; set; }

		/// <summary>
		/// Middle initial of block 6 at 125. The attribute allows 40 characters, where the guidance
		/// allows one.
		/// </summary>
		[ImportExportColumnName("28a Covered Individual 6 Middle Initial")]
        [DisplayOrder(125)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C6-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial6_ { get; set; }

		/// <summary>
		/// Last name of block 6 at 124 + 2 = 126. Optional with MaxLength(40).
		/// </summary>
		[ImportExportColumnName("28a Covered Individual 6 Last Name")]
        [DisplayOrder(126)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C6-Last Name")]

		[MaxLength(40)]
		string Covered_LastName6_ { get; set; }

		/// <summary>
		/// The hyphenated TIN is 11 characters long.
		/// </summary>
		[ImportExportColumnName("28b Covered Individual 6 SSN or other TIN")]
        [DisplayOrder(127)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 6")]
		[MaxLength(11)]
		string Covered_SSN_TIN6_ { get; set; }

		/// <summary>
		/// Date of birth of block 6 at 124 + 4 = 128, nullable.
		/// </summary>
		[ImportExportColumnName("28c Covered Individual 6 Date of Birth")]
        [DisplayOrder(128)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 6")]
		DateTime? Covered_DOB6_ { get; set; }

		/// <summary>
		/// All-12 box at 124 + 5 = 129.
		/// </summary>
		[ImportExportColumnName("28d Months of Coverage 6 All 12 Months")]
        [DisplayOrder(129)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 6")]
		bool? Covered_all_12_months6_ { get; set; }

		/// <summary>
		/// January at 130 through December at 141.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 January")]
        [DisplayOrder(130)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 6")]
		bool? Jan6_ { get; set; }

		/// <summary>
		/// February of block 6, at 124 + 5 + 2 = 131. Print column "C-Feb 6".
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 February")]
        [DisplayOrder(131)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 6")]
		bool? Feb6_ { get; set; }

		/// <summary>
		/// March of block 6, DisplayOrder 132. A blank stays null rather than false.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 March")]
        [DisplayOrder(132)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 6")]
		bool? Mar6_ { get; set; }

		/// <summary>
		/// April of block 6, DisplayOrder 133. It is not linked to the all-12 box at 129.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 April")]
        [DisplayOrder(133)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 6")]
		bool? Apr6_ { get; set; }

		/// <summary>
		/// May of block 6, at 124 + 5 + 5 = 134.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 May")]
        [DisplayOrder(134)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 6")]
		bool? May6_ { get; set; }

		/// <summary>
		/// June of block 6, DisplayOrder 135.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 June")]
        [DisplayOrder(135)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 6")]
		bool? Jun6_ { get; set; }

		/// <summary>
		/// July of block 6, at 124 + 5 + 7 = 136.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 July")]
        [DisplayOrder(136)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 6")]
		bool? Jul6_ { get; set; }

		/// <summary>
		/// August of block 6, DisplayOrder 137.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 August")]
        [DisplayOrder(137)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 6")]
		bool? Aug6_ { get; set; }

		/// <summary>
		/// September of block 6, at 124 + 5 + 9 = 138.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 September")]
        [DisplayOrder(138)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 6")]
		bool? Sep6_ { get; set; }

		/// <summary>
		/// October of block 6, DisplayOrder 139.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 October")]
        [DisplayOrder(139)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 6")]
		bool? Oct6_ { get; set; }

		/// <summary>
		/// November of block 6, DisplayOrder 140.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 November")]
        [DisplayOrder(140)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 6")]
		bool? Nov6_ { get; set; }

		/// <summary>
		/// December closes block 6 at 141. Block 7 begins at 142.
		/// </summary>
		[ImportExportColumnName("28e Months of Coverage 6 December")]
        [DisplayOrder(141)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 6")]
		bool? Dec6_ { get; set; }

		[ImportExportColumnName("29a Covered Individual 7 First Name")]
        [DisplayOrder(142)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C7-First Name")]
		[MaxLength(40)]
		string Covered_FirstName7_ { get; set; }

		/// <summary>
		/// Middle initial of block 7 at 143. MaxLength(40) does not limit it to one letter.
		/// </summary>
		[ImportExportColumnName("29a Covered Individual 7 Middle Initial")]
        [DisplayOrder(143)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C7-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial7_ { get; set; }

		/// <summary>
		/// Last name of block 7 at 142 + 2 = 144. Optional and at most 40 characters.
		/// </summary>
		[ImportExportColumnName("29a Covered Individual 7 Last Name")]
        [DisplayOrder(144)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C7-Last Name")]

		[MaxLength(40)]
		string Covered_LastName7_ { get; set; }

		/// <summary>
		/// XXX-XX-XXXX is 11 characters, the limit.
		/// </summary>
		[ImportExportColumnName("29b Covered Individual 7 SSN or other TIN")]
        [DisplayOrder(145)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 7")]
		[MaxLength(11)]
		string Covered_SSN_TIN7_ { get; set; }

		/// <summary>
		/// Date of birth of block 7 at 142 + 4 = 146. Nullable; print column "C-DOB 7".
		/// </summary>
		[ImportExportColumnName("29c Covered Individual 7 Date of Birth")]
        [DisplayOrder(146)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 7")]
		DateTime? Covered_DOB7_ { get; set; }

		/// <summary>
		/// All-12 box at 142 + 5 = 147.
		/// </summary>
		[ImportExportColumnName("29d Months of Coverage 7 All 12 Months")]
        [DisplayOrder(147)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 7")]
		bool? Covered_all_12_months7_ { get; set; }

		/// <summary>
		/// January at 148 through December at 159.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 January")]
        [DisplayOrder(148)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 7")]
		bool? Jan7_ { get; set; }

		/// <summary>
		/// February of block 7, at 142 + 5 + 2 = 149. Print column "C-Feb 7".
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 February")]
        [DisplayOrder(149)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 7")]
		bool? Feb7_ { get; set; }

		/// <summary>
		/// March of block 7, DisplayOrder 150. Null, true and false each remain distinct.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 March")]
        [DisplayOrder(150)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 7")]
		bool? Mar7_ { get; set; }

		/// <summary>
		/// April of block 7, DisplayOrder 151. Independent of the all-12 box at 147.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 April")]
        [DisplayOrder(151)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 7")]
		bool? Apr7_ { get; set; }

		/// <summary>
		/// May of block 7, at 142 + 5 + 5 = 152.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 May")]
        [DisplayOrder(152)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 7")]
		bool? May7_ { get; set; }

		/// <summary>
		/// June of block 7, DisplayOrder 153.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 June")]
        [DisplayOrder(153)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 7")]
		bool? Jun7_ { get; set; }

		/// <summary>
		/// July of block 7, at 142 + 5 + 7 = 154.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 July")]
        [DisplayOrder(154)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 7")]
		bool? Jul7_ { get; set; }

		/// <summary>
		/// August of block 7, DisplayOrder 155.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 August")]
        [DisplayOrder(155)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 7")]
		bool? Aug7_ { get; set; }

		/// <summary>
		/// September of block 7, at 142 + 5 + 9 = 156.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 September")]
        [DisplayOrder(156)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 7")]
		bool? Sep7_ { get; set; }

		/// <summary>
		/// October of block 7, DisplayOrder 157.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 October")]
        [DisplayOrder(157)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 7")]
		bool? Oct7_ { get; set; }

		/// <summary>
		/// November of block 7, DisplayOrder 158.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 November")]
        [DisplayOrder(158)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 7")]
		bool? Nov7_ { get; set; }

		/// <summary>
		/// December closes block 7 at 159, with block 8 at 160.
		/// </summary>
		[ImportExportColumnName("29e Months of Coverage 7 December")]
        [DisplayOrder(159)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 7")]
		bool? Dec7_ { get; set; }

		[ImportExportColumnName("30a Covered Individual 8 First Name")]
        [DisplayOrder(160)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C8-First Name")]
		[MaxLength(40)]
		string Covered_FirstName8_ { get; set; }

		/// <summary>
		/// Middle initial of block 8 at 161, capped at 40 rather than one letter.
		/// </summary>
		[ImportExportColumnName("30a Covered Individual 8 Middle Initial")]
        [DisplayOrder(161)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C8-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial8_ { get; set; }

		/// <summary>
		/// Last name of block 8 at 160 + 2 = 162. Optional, at most 40 characters.
		/// </summary>
		[ImportExportColumnName("30a Covered Individual 8 Last Name")]
        [DisplayOrder(162)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C8-Last Name")]

		[MaxLength(40)]
		string Covered_LastName8_ { get; set; }

		/// <summary>
		/// 11 characters including both hyphens.
		/// </summary>
		[ImportExportColumnName("30b Covered Individual 8 SSN or other TIN")]
        [DisplayOrder(163)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 8")]
		[MaxLength(11)]
		string Covered_SSN_TIN8_ { get; set; }

		/// <summary>
		/// Date of birth of block 8 at 160 + 4 = 164, nullable.
		/// </summary>
		[ImportExportColumnName("30c Covered Individual 8 Date of Birth")]
        [DisplayOrder(164)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 8")]
		DateTime? Covered_DOB8_ { get; set; }

		/// <summary>
		/// All-12 box at 160 + 5 = 165.
		/// </summary>
		[ImportExportColumnName("30d Months of Coverage 8 All 12 Months")]
        [DisplayOrder(165)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 8")]
		bool? Covered_all_12_months8_ { get; set; }

		/// <summary>
		/// January at 166 through December at 177.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 January")]
        [DisplayOrder(166)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 8")]
		bool? Jan8_ { get; set; }

		/// <summary>
		/// February of block 8, at 160 + 5 + 2 = 167. Print column "C-Feb 8".
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 February")]
        [DisplayOrder(167)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 8")]
		bool? Feb8_ { get; set; }

		/// <summary>
		/// March of block 8, DisplayOrder 168. A blank remains null and is not stored as false.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 March")]
        [DisplayOrder(168)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 8")]
		bool? Mar8_ { get; set; }

		/// <summary>
		/// April of block 8, DisplayOrder 169. No attribute relates it to the all-12 box at 165.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 April")]
        [DisplayOrder(169)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 8")]
		bool? Apr8_ { get; set; }

		/// <summary>
		/// May of block 8, at 160 + 5 + 5 = 170.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 May")]
        [DisplayOrder(170)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 8")]
		bool? May8_ { get; set; }

		/// <summary>
		/// June of block 8, DisplayOrder 171.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 June")]
        [DisplayOrder(171)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 8")]
		bool? Jun8_ { get; set; }

		/// <summary>
		/// July of block 8, at 160 + 5 + 7 = 172.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 July")]
        [DisplayOrder(172)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 8")]
		bool? Jul8_ { get; set; }

		/// <summary>
		/// August of block 8, DisplayOrder 173.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 August")]
        [DisplayOrder(173)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 8")]
		bool? Aug8_ { get; set; }

		/// <summary>
		/// September of block 8, at 160 + 5 + 9 = 174.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 September")]
        [DisplayOrder(174)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 8")]
		bool? Sep8_ { get; set; }

		/// <summary>
		/// October of block 8, DisplayOrder 175.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 October")]
        [DisplayOrder(175)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 8")]
		bool? Oct8_ { get; set; }

		/// <summary>
		/// November of block 8, DisplayOrder 176.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 November")]
        [DisplayOrder(176)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 8")]
		bool? Nov8_ { get; set; }

		/// <summary>
		/// December closes block 8 at 177. Block 9 starts at 178.
		/// </summary>
		[ImportExportColumnName("30e Months of Coverage 8 December")]
        [DisplayOrder(177)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 8")]
		bool? Dec8_ { get; set; }

		[ImportExportColumnName("31a Covered Individual 9 First Name")]
        [DisplayOrder(178)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C9-First Name")]
		[MaxLength(40)]
		string Covered_FirstName9_ { get; set; }

		/// <summary>
		/// Middle initial of block 9 at 179. MaxLength(40) is wider than the single letter in the
		/// guidance.
		/// </summary>
		[ImportExportColumnName("31a Covered Individual 9 Middle Initial")]
        [DisplayOrder(179)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C9-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial9_ { get; set; }

		/// <summary>
		/// Last name of block 9 at 178 + 2 = 180. Optional with MaxLength(40).
		/// </summary>
		[ImportExportColumnName("31a Covered Individual 9 Last Name")]
        [DisplayOrder(180)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C9-Last Name")]

		[MaxLength(40)]
		string Covered_LastName9_ { get; set; }

		/// <summary>
		/// The hyphenated format fills MaxLength(11).
		/// </summary>
		[ImportExportColumnName("31b Covered Individual 9 SSN or other TIN")]
        [DisplayOrder(181)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 9")]
		[MaxLength(11)]
		string Covered_SSN_TIN9_ { get; set; }

		/// <summary>
		/// Date of birth of block 9 at 178 + 4 = 182. Nullable; print column "C-DOB 9".
		/// </summary>
		[ImportExportColumnName("31c Covered Individual 9 Date of Birth")]
        [DisplayOrder(182)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 9")]
		DateTime? Covered_DOB9_ { get; set; }

		/// <summary>
		/// All-12 box at 178 + 5 = 183.
		/// </summary>
		[ImportExportColumnName("31d Months of Coverage 9 All 12 Months")]
        [DisplayOrder(183)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 9")]
		bool? Covered_all_12_months9_ { get; set; }

		/// <summary>
		/// January at 184 through December at 195.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 January")]
        [DisplayOrder(184)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 9")]
		bool? Jan9_ { get; set; }

		/// <summary>
		/// February of block 9, at 178 + 5 + 2 = 185. Print column "C-Feb 9".
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 February")]
        [DisplayOrder(185)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 9")]
		bool? Feb9_ { get; set; }

		/// <summary>
		/// March of block 9, DisplayOrder 186. Null and false stay distinct.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 March")]
        [DisplayOrder(186)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 9")]
		bool? Mar9_ { get; set; }

		/// <summary>
		/// April of block 9, DisplayOrder 187. It is set apart from the all-12 box at 183.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 April")]
        [DisplayOrder(187)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 9")]
		bool? Apr9_ { get; set; }

		/// <summary>
		/// May of block 9, at 178 + 5 + 5 = 188.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 May")]
        [DisplayOrder(188)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 9")]
		bool? May9_ { get; set; }

		/// <summary>
		/// June of block 9, DisplayOrder 189.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 June")]
        [DisplayOrder(189)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 9")]
		bool? Jun9_ { get; set; }

		/// <summary>
		/// July of block 9, at 178 + 5 + 7 = 190.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 July")]
        [DisplayOrder(190)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 9")]
		bool? Jul9_ { get; set; }

		/// <summary>
		/// August of block 9, DisplayOrder 191.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 August")]
        [DisplayOrder(191)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 9")]
		bool? Aug9_ { get; set; }

		/// <summary>
		/// September of block 9, at 178 + 5 + 9 = 192. Print column "C-Sep 9".
		/// </summary>
		[ImportExportColumnName("31a Months of Coverage 9 September")]
        [DisplayOrder(192)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 9")]
		bool? Sep9_ { get; set; }

		/// <summary>
		/// October of block 9, DisplayOrder 193. Print column "C-Oct 9".
		/// </summary>
		[ImportExportColumnName("31a Months of Coverage 9 October")]
        [DisplayOrder(193)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 9")]
		bool? Oct9_ { get; set; }

		/// <summary>
		/// November of block 9, DisplayOrder 194. Print column "C-Nov 9".
		/// </summary>
		[ImportExportColumnName("31a Months of Coverage 9 November")]
        [DisplayOrder(194)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 9")]
		bool? Nov9_ { get; set; }

		/// <summary>
		/// December closes block 9 at 195, and block 10 begins at 196.
		/// </summary>
		[ImportExportColumnName("31e Months of Coverage 9 December")]
        [DisplayOrder(195)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 9")]
		bool? Dec9_ { get; set; }

		[ImportExportColumnName("32a Covered Individual 10 First Name")]
        [DisplayOrder(196)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C10-First Name")]
		[MaxLength(40)]
		string Covered_FirstName10_ { get; set; }

		/// <summary>
		/// Middle initial of block 10 at 197. Up to 40 characters pass the attribute.
		/// </summary>
		[ImportExportColumnName("32a Covered Individual 10 Middle Initial")]
        [DisplayOrder(197)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C10-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial10_ { get; set; }

		/// <summary>
		/// Last name of block 10 at 196 + 2 = 198. Optional and at most 40 characters.
		/// </summary>
		[ImportExportColumnName("32a Covered Individual 10 Last Name")]
        [DisplayOrder(198)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C10-Last Name")]

		[MaxLength(40)]
		string Covered_LastName10_ { get; set; }

		/// <summary>
		/// 11 characters with hyphens. The print name is "C-TIN 10".
		/// </summary>
		[ImportExportColumnName("32b Covered Individual 10 SSN or other TIN")]
        [DisplayOrder(199)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 10")]
		[MaxLength(11)]
		string Covered_SSN_TIN10_ { get; set; }

		/// <summary>
		/// Date of birth of block 10 at 196 + 4 = 200, nullable, print column "C-DOB 10".
		/// </summary>
		[ImportExportColumnName("32c Covered Individual 10 Date of Birth")]
        [DisplayOrder(200)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 10")]
		DateTime? Covered_DOB10_ { get; set; }

		/// <summary>
		/// All-12 box at 196 + 5 = 201.
		/// </summary>
		[ImportExportColumnName("32d Months of Coverage 10 All 12 Months")]
        [DisplayOrder(201)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 10")]
		bool? Covered_all_12_months10_ { get; set; }

		/// <summary>
		/// January at 202 through December at 213.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 January")]
        [DisplayOrder(202)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 10")]
		bool? Jan10_ { get; set; }

		/// <summary>
		/// February of block 10, at 196 + 5 + 2 = 203. Print column "C-Feb 10".
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 February")]
        [DisplayOrder(203)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 10")]
		bool? Feb10_ { get; set; }

		/// <summary>
		/// March of block 10, DisplayOrder 204. A blank is null, not false.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 March")]
        [DisplayOrder(204)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 10")]
		bool? Mar10_ { get; set; }

		/// <summary>
		/// April of block 10, DisplayOrder 205. Not tied to the all-12 box at 201.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 April")]
        [DisplayOrder(205)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 10")]
		bool? Apr10_ { get; set; }

		/// <summary>
		/// May of block 10, at 196 + 5 + 5 = 206.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 May")]
        [DisplayOrder(206)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 10")]
		bool? May10_ { get; set; }

		/// <summary>
		/// June of block 10, DisplayOrder 207.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 June")]
        [DisplayOrder(207)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 10")]
		bool? Jun10_ { get; set; }

		/// <summary>
		/// July of block 10, at 196 + 5 + 7 = 208.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 July")]
        [DisplayOrder(208)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 10")]
		bool? Jul10_ { get; set; }

		/// <summary>
		/// August of block 10, DisplayOrder 209.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 August")]
        [DisplayOrder(209)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 10")]
		bool? Aug10_ { get; set; }

		/// <summary>
		/// September of block 10, at 196 + 5 + 9 = 210.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 September")]
        [DisplayOrder(210)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 10")]
		bool? Sep10_ { get; set; }

		/// <summary>
		/// October of block 10, DisplayOrder 211.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 October")]
        [DisplayOrder(211)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 10")]
		bool? Oct10_ { get; set; }

		/// <summary>
		/// November of block 10, DisplayOrder 212.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 November")]
        [DisplayOrder(212)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 10")]
		bool? Nov10_ { get; set; }

		/// <summary>
		/// December closes block 10 at 213. Block 11 starts at 214.
		/// </summary>
		[ImportExportColumnName("32e Months of Coverage 10 December")]
        [DisplayOrder(213)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 10")]
		bool? Dec10_ { get; set; }

		[ImportExportColumnName("33a Covered Individual 11 First Name")]
        [DisplayOrder(214)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C11-First Name")]
		[MaxLength(40)]
		string Covered_FirstName11_ { get; set; }

		/// <summary>
		/// Middle initial of block 11 at 215, with a 40-character cap against the one-letter
		/// guidance.
		/// </summary>
		[ImportExportColumnName("33a Covered Individual 11 Middle Initial")]
        [DisplayOrder(215)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C11-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial11_ { get; set; }

		/// <summary>
		/// Last name of block 11 at 214 + 2 = 216. Optional with MaxLength(40).
		/// </summary>
		[ImportExportColumnName("33a Covered Individual 11 Last Name")]
        [DisplayOrder(216)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C11-Last Name")]

		[MaxLength(40)]
		string Covered_LastName11_ { get; set; }

		/// <summary>
		/// XXX-XX-XXXX fills the 11 characters.
		/// </summary>
		[ImportExportColumnName("33b Covered Individual 11 SSN or other TIN")]
        [DisplayOrder(217)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 11")]
		[MaxLength(11)]
		string Covered_SSN_TIN11_ { get; set; }

		/// <summary>
		/// Date of birth of block 11 at 214 + 4 = 218. Nullable.
		/// </summary>
		[ImportExportColumnName("33c Covered Individual 11 Date of Birth")]
        [DisplayOrder(218)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 11")]
		DateTime? Covered_DOB11_ { get; set; }

		/// <summary>
		/// All-12 box at 214 + 5 = 219.
		/// </summary>
		[ImportExportColumnName("33d Months of Coverage 11 All 12 Months")]
        [DisplayOrder(219)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 11")]
		bool? Covered_all_12_months11_ { get; set; }

		/// <summary>
		/// January at 220 through December at 231.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 January")]
        [DisplayOrder(220)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 11")]
		bool? Jan11_ { get; set; }

		/// <summary>
		/// February of block 11, at 214 + 5 + 2 = 221. Print column "C-Feb 11".
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 February")]
        [DisplayOrder(221)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 11")]
		bool? Feb11_ { get; set; }

		/// <summary>
		/// March of block 11, DisplayOrder 222. Null, true and false are all distinct.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 March")]
        [DisplayOrder(222)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 11")]
		bool? Mar11_ { get; set; }

		/// <summary>
		/// April of block 11, DisplayOrder 223. Independent of the all-12 box at 219.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 April")]
        [DisplayOrder(223)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 11")]
		bool? Apr11_ { get; set; }

		/// <summary>
		/// May of block 11, at 214 + 5 + 5 = 224.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 May")]
        [DisplayOrder(224)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 11")]
		bool? May11_ { get; set; }

		/// <summary>
		/// June of block 11, DisplayOrder 225.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 June")]
        [DisplayOrder(225)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 11")]
		bool? Jun11_ { get; set; }

		/// <summary>
		/// July of block 11, at 214 + 5 + 7 = 226.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 July")]
        [DisplayOrder(226)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 11")]
		bool? Jul11_ { get; set; }

		/// <summary>
		/// August of block 11, DisplayOrder 227.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 August")]
        [DisplayOrder(227)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 11")]
		bool? Aug11_ { get; set; }

		/// <summary>
		/// September of block 11, at 214 + 5 + 9 = 228.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 September")]
        [DisplayOrder(228)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 11")]
		bool? Sep11_ { get; set; }

		/// <summary>
		/// October of block 11, DisplayOrder 229.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 October")]
        [DisplayOrder(229)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 11")]
		bool? Oct11_ { get; set; }

		/// <summary>
		/// November of block 11, DisplayOrder 230.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 November")]
        [DisplayOrder(230)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 11")]
		bool? Nov11_ { get; set; }

		/// <summary>
		/// December closes block 11 at 231, leaving 232 for block 12.
		/// </summary>
		[ImportExportColumnName("33e Months of Coverage 11 December")]
        [DisplayOrder(231)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 11")]
		bool? Dec11_ { get; set; }

		[ImportExportColumnName("34a Covered Individual 12 First Name")]
        [DisplayOrder(232)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C12-First Name")]
		[MaxLength(40)]
		string Covered_FirstName12_ { get; set; }

		/// <summary>
		/// Middle initial of block 12 at 233. The attribute accepts up to 40 characters.
		/// </summary>
		[ImportExportColumnName("34a Covered Individual 12 Middle Initial")]
        [DisplayOrder(233)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C12-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial12_ { get; set; }

		/// <summary>
		/// Last name of block 12 at 232 + 2 = 234. Optional, at most 40 characters.
		/// </summary>
		[ImportExportColumnName("34a Covered Individual 12 Last Name")]
        [DisplayOrder(234)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C12-Last Name")]

		[MaxLength(40)]
		string Covered_LastName12_ { get; set; }

		/// <summary>
		/// The hyphenated TIN uses all 11 characters.
		/// </summary>
		[ImportExportColumnName("34b Covered Individual 12 SSN or other TIN")]
        [DisplayOrder(235)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 12")]
		[MaxLength(11)]
		string Covered_SSN_TIN12_ { get; set; }

		/// <summary>
		/// Date of birth of block 12 at 232 + 4 = 236, nullable.
		/// </summary>
		[ImportExportColumnName("34c Covered Individual 12 Date of Birth")]
        [DisplayOrder(236)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 12")]
		DateTime? Covered_DOB12_ { get; set; }

		/// <summary>
		/// All-12 box at 232 + 5 = 237.
		/// </summary>
		[ImportExportColumnName("34d Months of Coverage 12 All 12 Months")]
        [DisplayOrder(237)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 12")]
		bool? Covered_all_12_months12_ { get; set; }

		/// <summary>
		/// January at 238 through December at 249.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 January")]
        [DisplayOrder(238)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 12")]
		bool? Jan12_ { get; set; }

		/// <summary>
		/// February of block 12, at 232 + 5 + 2 = 239. Print column "C-Feb 12".
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 February")]
        [DisplayOrder(239)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 12")]
		bool? Feb12_ { get; set; }

		/// <summary>
		/// March of block 12, DisplayOrder 240. A blank cell remains null.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 March")]
        [DisplayOrder(240)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 12")]
		bool? Mar12_ { get; set; }

		/// <summary>
		/// April of block 12, DisplayOrder 241. No attribute links it to the all-12 box at 237.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 April")]
        [DisplayOrder(241)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 12")]
		bool? Apr12_ { get; set; }

		/// <summary>
		/// May of block 12, at 232 + 5 + 5 = 242.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 May")]
        [DisplayOrder(242)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 12")]
		bool? May12_ { get; set; }

		/// <summary>
		/// June of block 12, DisplayOrder 243.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 June")]
        [DisplayOrder(243)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 12")]
		bool? Jun12_ { get; set; }

		/// <summary>
		/// July of block 12, at 232 + 5 + 7 = 244.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 July")]
        [DisplayOrder(244)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 12")]
		bool? Jul12_ { get; set; }

		/// <summary>
		/// August of block 12, DisplayOrder 245.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 August")]
        [DisplayOrder(245)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 12")]
		bool? Aug12_ { get; set; }

		/// <summary>
		/// September of block 12, at 232 + 5 + 9 = 246.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 September")]
        [DisplayOrder(246)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 12")]
		bool? Sep12_ { get; set; }

		/// <summary>
		/// October of block 12, DisplayOrder 247.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 October")]
        [DisplayOrder(247)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 12")]
		bool? Oct12_ { get; set; }

		/// <summary>
		/// November of block 12, DisplayOrder 248.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 November")]
        [DisplayOrder(248)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 12")]
		bool? Nov12_ { get; set; }

		/// <summary>
		/// December closes block 12 at 249. Block 13 begins at 250.
		/// </summary>
		[ImportExportColumnName("34e Months of Coverage 12 December")]
        [DisplayOrder(249)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 12")]
		bool? Dec12_ { get; set; }

		[ImportExportColumnName("35a Covered Individual 13 First Name")]
        [DisplayOrder(250)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C13-First Name")]
		[MaxLength(40)]
		string Covered_FirstName13_ { get; set; }

		/// <summary>
		/// Middle initial of block 13 at 251. The one-letter rule is not enforced by MaxLength(40).
		/// </summary>
		[ImportExportColumnName("35a Covered Individual 13 Middle Initial")]
        [DisplayOrder(251)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C13-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial13_ { get; set; }

		/// <summary>
		/// Last name of block 13 at 250 + 2 = 252. Optional with a 40-character cap.
		/// </summary>
		[ImportExportColumnName("35a Covered Individual 13 Last Name")]
        [DisplayOrder(252)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C13-Last Name")]

		[MaxLength(40)]
		string Covered_LastName13_ { get; set; }

		/// <summary>
		/// 11 characters including hyphens.
		/// </summary>
		[ImportExportColumnName("35b Covered Individual 13 SSN or other TIN")]
        [DisplayOrder(253)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 13")]
		[MaxLength(11)]
		string Covered_SSN_TIN13_ { get; set; }

		/// <summary>
		/// Date of birth of block 13 at 250 + 4 = 254. Nullable; print column "C-DOB 13".
		/// </summary>
		[ImportExportColumnName("35c Covered Individual 13 Date of Birth")]
        [DisplayOrder(254)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 13")]
		DateTime? Covered_DOB13_ { get; set; }

		/// <summary>
		/// All-12 box at 250 + 5 = 255.
		/// </summary>
		[ImportExportColumnName("35d Months of Coverage 13 All 12 Months")]
        [DisplayOrder(255)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 13")]
		bool? Covered_all_12_months13_ { get; set; }

		/// <summary>
		/// January at 256 through December at 267.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 January")]
        [DisplayOrder(256)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 13")]
		bool? Jan13_ { get; set; }

		/// <summary>
		/// February of block 13, at 250 + 5 + 2 = 257. Print column "C-Feb 13".
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 February")]
        [DisplayOrder(257)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 13")]
		bool? Feb13_ { get; set; }

		/// <summary>
		/// March of block 13, DisplayOrder 258. Null stays apart from false.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 March")]
        [DisplayOrder(258)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 13")]
		bool? Mar13_ { get; set; }

		/// <summary>
		/// April of block 13, DisplayOrder 259. Independent of the all-12 box at 255.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 April")]
        [DisplayOrder(259)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 13")]
		bool? Apr13_ { get; set; }

		/// <summary>
		/// May of block 13, at 250 + 5 + 5 = 260.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 May")]
        [DisplayOrder(260)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 13")]
		bool? May13_ { get; set; }

		/// <summary>
		/// June of block 13, DisplayOrder 261.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 June")]
        [DisplayOrder(261)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 13")]
		bool? Jun13_ { get; set; }

		/// <summary>
		/// July of block 13, at 250 + 5 + 7 = 262.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 July")]
        [DisplayOrder(262)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 13")]
		bool? Jul13_ { get; set; }

		/// <summary>
		/// August of block 13, DisplayOrder 263.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 August")]
        [DisplayOrder(263)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 13")]
		bool? Aug13_ { get; set; }

		/// <summary>
		/// September of block 13, at 250 + 5 + 9 = 264.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 September")]
        [DisplayOrder(264)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 13")]
		bool? Sep13_ { get; set; }

		/// <summary>
		/// October of block 13, DisplayOrder 265.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 October")]
        [DisplayOrder(265)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 13")]
		bool? Oct13_ { get; set; }

		/// <summary>
		/// November of block 13, DisplayOrder 266.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 November")]
        [DisplayOrder(266)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 13")]
		bool? Nov13_ { get; set; }

		/// <summary>
		/// December closes block 13 at 267, and block 14 starts at 268.
		/// </summary>
		[ImportExportColumnName("35e Months of Coverage 13 December")]
        [DisplayOrder(267)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 13")]
		bool? Dec13_ { get; set; }

		[ImportExportColumnName("36a Covered Individual 14 First Name")]
        [DisplayOrder(268)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C14-First Name")]
		[MaxLength(40)]
		string Covered_FirstName14_ { get; set; }

		/// <summary>
		/// Middle initial of block 14 at 269, allowed up to 40 characters.
		/// </summary>
		[ImportExportColumnName("36a Covered Individual 14 Middle Initial")]
        [DisplayOrder(269)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C14-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial14_ { get; set; }

		/// <summary>
		/// Last name of block 14 at 268 + 2 = 270. Optional, capped at 40.
		/// </summary>
		[ImportExportColumnName("36a Covered Individual 14 Last Name")]
        [DisplayOrder(270)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C14-Last Name")]

		[MaxLength(40)]
		string Covered_LastName14_ { get; set; }

		/// <summary>
		/// XXX-XX-XXXX equals the 11-character limit.
		/// </summary>
		[ImportExportColumnName("36b Covered Individual 14 SSN or other TIN")]
        [DisplayOrder(271)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 14")]
		[MaxLength(11)]
		string Covered_SSN_TIN14_ { get; set; }

		/// <summary>
		/// Date of birth of block 14 at 268 + 4 = 272, nullable.
		/// </summary>
		[ImportExportColumnName("36c Covered Individual 14 Date of Birth")]
        [DisplayOrder(272)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 14")]
		DateTime? Covered_DOB14_ { get; set; }

		/// <summary>
		/// All-12 box at 268 + 5 = 273.
		/// </summary>
		[ImportExportColumnName("36d Months of Coverage 14 All 12 Months")]
        [DisplayOrder(273)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 14")]
		bool? Covered_all_12_months14_ { get; set; }

		/// <summary>
		/// January at 274 through December at 285.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 January")]
        [DisplayOrder(274)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 14")]
		bool? Jan14_ { get; set; }

		/// <summary>
		/// February of block 14, at 268 + 5 + 2 = 275. Print column "C-Feb 14".
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 February")]
        [DisplayOrder(275)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 14")]
		bool? Feb14_ { get; set; }

		/// <summary>
		/// March of block 14, DisplayOrder 276. A nullable bool keeps blank and FALSE distinct.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 March")]
        [DisplayOrder(276)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 14")]
		bool? Mar14_ { get; set; }

		/// <summary>
		/// April of block 14, DisplayOrder 277. No attribute ties it to the all-12 box at 273.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 April")]
        [DisplayOrder(277)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 14")]
		bool? Apr14_ { get; set; }

		/// <summary>
		/// May of block 14, at 268 + 5 + 5 = 278.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 May")]
        [DisplayOrder(278)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 14")]
		bool? May14_ { get; set; }

		/// <summary>
		/// June of block 14, DisplayOrder 279.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 June")]
        [DisplayOrder(279)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 14")]
		bool? Jun14_ { get; set; }

		/// <summary>
		/// July of block 14, at 268 + 5 + 7 = 280.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 July")]
        [DisplayOrder(280)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 14")]
		bool? Jul14_ { get; set; }

		/// <summary>
		/// August of block 14, DisplayOrder 281.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 August")]
        [DisplayOrder(281)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 14")]
		bool? Aug14_ { get; set; }

		/// <summary>
		/// September of block 14, at 268 + 5 + 9 = 282.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 September")]
        [DisplayOrder(282)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 14")]
		bool? Sep14_ { get; set; }

		/// <summary>
		/// October of block 14, DisplayOrder 283.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 October")]
        [DisplayOrder(283)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 14")]
		bool? Oct14_ { get; set; }

		/// <summary>
		/// November of block 14, DisplayOrder 284.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 November")]
        [DisplayOrder(284)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 14")]
		bool? Nov14_ { get; set; }

		/// <summary>
		/// December closes block 14 at 285. Block 15 begins at 286.
		/// </summary>
		[ImportExportColumnName("36e Months of Coverage 14 December")]
        [DisplayOrder(285)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 14")]
		bool? Dec14_ { get; set; }

		[ImportExportColumnName("37a Covered Individual 15 First Name")]
        [DisplayOrder(286)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C15-First Name")]
		[MaxLength(40)]
		string Covered_FirstName15_ { get; set; }

		/// <summary>
		/// Middle initial of block 15 at 287. MaxLength(40) in place of one letter.
		/// </summary>
		[ImportExportColumnName("37a Covered Individual 15 Middle Initial")]
        [DisplayOrder(287)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C15-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial15_ { get; set; }

		/// <summary>
		/// Last name of block 15 at 286 + 2 = 288. Optional, at most 40 characters.
		/// </summary>
		[ImportExportColumnName("37a Covered Individual 15 Last Name")]
        [DisplayOrder(288)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C15-Last Name")]

		[MaxLength(40)]
		string Covered_LastName15_ { get; set; }

		/// <summary>
		/// The hyphenated form is 11 characters.
		/// </summary>
		[ImportExportColumnName("37b Covered Individual 15 SSN or other TIN")]
        [DisplayOrder(289)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 15")]
		[MaxLength(11)]
		string Covered_SSN_TIN15_ { get; set; }

		/// <summary>
		/// Date of birth of block 15 at 286 + 4 = 290. Nullable; print column "C-DOB 15".
		/// </summary>
		[ImportExportColumnName("37c Covered Individual 15 Date of Birth")]
        [DisplayOrder(290)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 15")]
		DateTime? Covered_DOB15_ { get; set; }

		/// <summary>
		/// All-12 box at 286 + 5 = 291.
		/// </summary>
		[ImportExportColumnName("37d Months of Coverage 15 All 12 Months")]
        [DisplayOrder(291)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 15")]
		bool? Covered_all_12_months15_ { get; set; }

		/// <summary>
		/// January at 292 through December at 303.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 January")]
        [DisplayOrder(292)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 15")]
		bool? Jan15_ { get; set; }

		/// <summary>
		/// February of block 15, at 286 + 5 + 2 = 293. Print column "C-Feb 15".
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 February")]
        [DisplayOrder(293)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 15")]
		bool? Feb15_ { get; set; }

		/// <summary>
		/// March of block 15, DisplayOrder 294. Null and false remain distinct.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 March")]
        [DisplayOrder(294)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 15")]
		bool? Mar15_ { get; set; }

		/// <summary>
		/// April of block 15, DisplayOrder 295. Set independently of the all-12 box at 291.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 April")]
        [DisplayOrder(295)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 15")]
		bool? Apr15_ { get; set; }

		/// <summary>
		/// May of block 15, at 286 + 5 + 5 = 296.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 May")]
        [DisplayOrder(296)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 15")]
		bool? May15_ { get; set; }

		/// <summary>
		/// June of block 15, DisplayOrder 297.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 June")]
        [DisplayOrder(297)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 15")]
		bool? Jun15_ { get; set; }

		/// <summary>
		/// July of block 15, at 286 + 5 + 7 = 298.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 July")]
        [DisplayOrder(298)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 15")]
		bool? Jul15_ { get; set; }

		/// <summary>
		/// August of block 15, DisplayOrder 299.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 August")]
        [DisplayOrder(299)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 15")]
		bool? Aug15_ { get; set; }

		/// <summary>
		/// September of block 15, at 286 + 5 + 9 = 300.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 September")]
        [DisplayOrder(300)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 15")]
		bool? Sep15_ { get; set; }

		/// <summary>
		/// October of block 15, DisplayOrder 301.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 October")]
        [DisplayOrder(301)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 15")]
		bool? Oct15_ { get; set; }

		/// <summary>
		/// November of block 15, DisplayOrder 302.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 November")]
        [DisplayOrder(302)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 15")]
		bool? Nov15_ { get; set; }

		/// <summary>
		/// December closes block 15 at 303, leaving 304 for block 16.
		/// </summary>
		[ImportExportColumnName("37e Months of Coverage 15 December")]
        [DisplayOrder(303)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 15")]
		bool? Dec15_ { get; set; }

		[ImportExportColumnName("38a Covered Individual 16 First Name")]
        [DisplayOrder(304)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C16-First Name")]
		[MaxLength(40)]
		string Covered_FirstName16_ { get; set; }

		/// <summary>
		/// Middle initial of block 16 at 305. Up to 40 characters pass.
		/// </summary>
		[ImportExportColumnName("38a Covered Individual 16 Middle Initial")]
        [DisplayOrder(305)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C16-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial16_ { get; set; }

		/// <summary>
		/// Last name of block 16 at 304 + 2 = 306. Optional with MaxLength(40).
		/// </summary>
		[ImportExportColumnName("38a Covered Individual 16 Last Name")]
        [DisplayOrder(306)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C16-Last Name")]

		[MaxLength(40)]
		string Covered_LastName16_ { get; set; }

		/// <summary>
		/// 11 characters with hyphens, the MaxLength.
		/// </summary>
		[ImportExportColumnName("38b Covered Individual 16 SSN or other TIN")]
        [DisplayOrder(307)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 16")]
		[MaxLength(11)]
		string Covered_SSN_TIN16_ { get; set; }

		/// <summary>
		/// Date of birth of block 16 at 304 + 4 = 308, nullable.
		/// </summary>
		[ImportExportColumnName("38c Covered Individual 16 Date of Birth")]
        [DisplayOrder(308)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 16")]
		DateTime? Covered_DOB16_ { get; set; }

		/// <summary>
		/// All-12 box at 304 + 5 = 309.
		/// </summary>
		[ImportExportColumnName("38d Months of Coverage 16 All 12 Months")]
        [DisplayOrder(309)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 16")]
		bool? Covered_all_12_months16_ { get; set; }

		/// <summary>
		/// January at 310 through December at 321.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 January")]
        [DisplayOrder(310)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 16")]
		bool? Jan16_ { get; set; }

		/// <summary>
		/// February of block 16, at 304 + 5 + 2 = 311. Print column "C-Feb 16".
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 February")]
        [DisplayOrder(311)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 16")]
		bool? Feb16_ { get; set; }

		/// <summary>
		/// March of block 16, DisplayOrder 312. A blank stays null.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 March")]
        [DisplayOrder(312)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 16")]
		bool? Mar16_ { get; set; }

		/// <summary>
		/// April of block 16, DisplayOrder 313. Not linked to the all-12 box at 309.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 April")]
        [DisplayOrder(313)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 16")]
		bool? Apr16_ { get; set; }

		/// <summary>
		/// May of block 16, at 304 + 5 + 5 = 314.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 May")]
        [DisplayOrder(314)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 16")]
		bool? May16_ { get; set; }

		/// <summary>
		/// June of block 16, DisplayOrder 315.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 June")]
        [DisplayOrder(315)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 16")]
		bool? Jun16_ { get; set; }

		/// <summary>
		/// July of block 16, at 304 + 5 + 7 = 316.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 July")]
        [DisplayOrder(316)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 16")]
		bool? Jul16_ { get; set; }

		/// <summary>
		/// August of block 16, DisplayOrder 317.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 August")]
        [DisplayOrder(317)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 16")]
		bool? Aug16_ { get; set; }

		/// <summary>
		/// September of block 16, at 304 + 5 + 9 = 318.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 September")]
        [DisplayOrder(318)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 16")]
		bool? Sep16_ { get; set; }

		/// <summary>
		/// October of block 16, DisplayOrder 319.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 October")]
        [DisplayOrder(319)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 16")]
		bool? Oct16_ { get; set; }

		/// <summary>
		/// November of block 16, DisplayOrder 320.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 November")]
        [DisplayOrder(320)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 16")]
		bool? Nov16_ { get; set; }

		/// <summary>
		/// December closes block 16 at 321. Block 17 starts at 322.
		/// </summary>
		[ImportExportColumnName("38e Months of Coverage 16 December")]
        [DisplayOrder(321)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 16")]
		bool? Dec16_ { get; set; }

		[ImportExportColumnName("39a Covered Individual 17 First Name")]
        [DisplayOrder(322)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C17-First Name")]
		[MaxLength(40)]
		string Covered_FirstName17_ { get; set; }

		/// <summary>
		/// Middle initial of block 17 at 323. The attribute allows 40 characters where one is asked
		/// for.
		/// </summary>
		[ImportExportColumnName("39a Covered Individual 17 Middle Initial")]
        [DisplayOrder(323)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C17-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial17_ { get; set; }

		/// <summary>
		/// Last name of block 17 at 322 + 2 = 324. Optional, capped at 40.
		/// </summary>
		[ImportExportColumnName("39a Covered Individual 17 Last Name")]
        [DisplayOrder(324)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C17-Last Name")]

		[MaxLength(40)]
		string Covered_LastName17_ { get; set; }

		/// <summary>
		/// XXX-XX-XXXX fills all 11 characters.
		/// </summary>
		[ImportExportColumnName("39b Covered Individual 17 SSN or other TIN")]
        [DisplayOrder(325)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 17")]
		[MaxLength(11)]
		string Covered_SSN_TIN17_ { get; set; }

		/// <summary>
		/// Date of birth of block 17 at 322 + 4 = 326. Nullable; print column "C-DOB 17".
		/// </summary>
		[ImportExportColumnName("39c Covered Individual 17 Date of Birth")]
        [DisplayOrder(326)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 17")]
		DateTime? Covered_DOB17_ { get; set; }

		/// <summary>
		/// All-12 box at 322 + 5 = 327.
		/// </summary>
		[ImportExportColumnName("39d Months of Coverage 17 All 12 Months")]
        [DisplayOrder(327)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 17")]
		bool? Covered_all_12_months17_ { get; set; }

		/// <summary>
		/// January at 328 through December at 339.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 January")]
        [DisplayOrder(328)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 17")]
		bool? Jan17_ { get; set; }

		/// <summary>
		/// February of block 17, at 322 + 5 + 2 = 329. Print column "C-Feb 17".
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 February")]
        [DisplayOrder(329)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 17")]
		bool? Feb17_ { get; set; }

		/// <summary>
		/// March of block 17, DisplayOrder 330. Null, true and false are distinct.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 March")]
        [DisplayOrder(330)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 17")]
		bool? Mar17_ { get; set; }

		/// <summary>
		/// April of block 17, DisplayOrder 331. Independent of the all-12 box at 327.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 April")]
        [DisplayOrder(331)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 17")]
		bool? Apr17_ { get; set; }

		/// <summary>
		/// May of block 17, at 322 + 5 + 5 = 332.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 May")]
        [DisplayOrder(332)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 17")]
		bool? May17_ { get; set; }

		/// <summary>
		/// June of block 17, DisplayOrder 333.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 June")]
        [DisplayOrder(333)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 17")]
		bool? Jun17_ { get; set; }

		/// <summary>
		/// July of block 17, at 322 + 5 + 7 = 334. Print column "C-Jul 17".
		/// </summary>
		[ImportExportColumnName("Months of Coverage 17 July")]
        [DisplayOrder(334)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 17")]
		bool? Jul17_ { get; set; }

		/// <summary>
		/// August of block 17, DisplayOrder 335.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 August")]
        [DisplayOrder(335)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 17")]
		bool? Aug17_ { get; set; }

		/// <summary>
		/// September of block 17, at 322 + 5 + 9 = 336.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 September")]
        [DisplayOrder(336)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 17")]
		bool? Sep17_ { get; set; }

		/// <summary>
		/// October of block 17, DisplayOrder 337.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 October")]
        [DisplayOrder(337)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 17")]
		bool? Oct17_ { get; set; }

		/// <summary>
		/// November of block 17, DisplayOrder 338.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 November")]
        [DisplayOrder(338)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 17")]
		bool? Nov17_ { get; set; }

		/// <summary>
		/// December closes block 17 at 339, and the final block starts at 340.
		/// </summary>
		[ImportExportColumnName("39e Months of Coverage 17 December")]
        [DisplayOrder(339)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 17")]
		bool? Dec17_ { get; set; }

		[ImportExportColumnName("40a Covered Individual 18 First Name")]
        [DisplayOrder(340)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C18-First Name")]
		[MaxLength(40)]
		string Covered_FirstName18_ { get; set; }

		/// <summary>
		/// Middle initial of block 18 at 341, with a 40-character cap against one letter.
		/// </summary>
		[ImportExportColumnName("40a Covered Individual 18 Middle Initial")]
        [DisplayOrder(341)]
        [PrintOrder(0)]
        [ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
        [SbaPrintColumnName("C18-Middle Initial")]
		[MaxLength(40)]
		string Covered_MiddleInitial18_ { get; set; }

		/// <summary>
		/// Last name of block 18 at 340 + 2 = 342. Optional with MaxLength(40).
		/// </summary>
		[ImportExportColumnName("40a Covered Individual 18 Last Name")]
        [DisplayOrder(342)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("C18-Last Name")]

		[MaxLength(40)]
		string Covered_LastName18_ { get; set; }

		/// <summary>
		/// 11 characters including both hyphens.
		/// </summary>
		[ImportExportColumnName("40b Covered Individual 18 SSN or other TIN")]
        [DisplayOrder(343)]
        [PrintOrder(0)]
        [ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
        [SbaPrintColumnName("C-TIN 18")]
		[MaxLength(11)]
		string Covered_SSN_TIN18_ { get; set; }

		/// <summary>
		/// Date of birth of block 18 at 340 + 4 = 344, nullable, print column "C-DOB 18".
		/// </summary>
		[ImportExportColumnName("40c Covered Individual 18 Date of Birth")]
        [DisplayOrder(344)]
        [PrintOrder(0)]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 18")]
		DateTime? Covered_DOB18_ { get; set; }

		/// <summary>
		/// All-12 box at 340 + 5 = 345.
		/// </summary>
		[ImportExportColumnName("40d Months of Coverage 18 All 12 Months")]
        [DisplayOrder(345)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-All12 18")]
		bool? Covered_all_12_months18_ { get; set; }

		/// <summary>
		/// January at 346 through December at 357, the last covered DisplayOrder.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 January")]
        [DisplayOrder(346)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jan 18")]
		bool? Jan18_ { get; set; }

		/// <summary>
		/// February of block 18, at 340 + 5 + 2 = 347. Print column "C-Feb 18".
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 February")]
        [DisplayOrder(347)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Feb 18")]
		bool? Feb18_ { get; set; }

		/// <summary>
		/// March of block 18, DisplayOrder 348. A blank remains null and is not stored as false.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 March")]
        [DisplayOrder(348)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Mar 18")]
		bool? Mar18_ { get; set; }

		/// <summary>
		/// April of block 18, DisplayOrder 349. No attribute ties it to the all-12 box at 345.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 April")]
        [DisplayOrder(349)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Apr 18")]
		bool? Apr18_ { get; set; }

		/// <summary>
		/// May of block 18, at 340 + 5 + 5 = 350.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 May")]
        [DisplayOrder(350)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-May 18")]
		bool? May18_ { get; set; }

		/// <summary>
		/// June of block 18, DisplayOrder 351.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 June")]
        [DisplayOrder(351)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jun 18")]
		bool? Jun18_ { get; set; }

		/// <summary>
		/// July of block 18, at 340 + 5 + 7 = 352.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 July")]
        [DisplayOrder(352)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Jul 18")]
		bool? Jul18_ { get; set; }

		/// <summary>
		/// August of block 18, DisplayOrder 353.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 August")]
        [DisplayOrder(353)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Aug 18")]
		bool? Aug18_ { get; set; }

		/// <summary>
		/// September of block 18, at 340 + 5 + 9 = 354.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 September")]
        [DisplayOrder(354)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Sep 18")]
		bool? Sep18_ { get; set; }

		/// <summary>
		/// October of block 18, DisplayOrder 355.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 October")]
        [DisplayOrder(355)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Oct 18")]
		bool? Oct18_ { get; set; }

		/// <summary>
		/// November of block 18, DisplayOrder 356.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 November")]
        [DisplayOrder(356)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Nov 18")]
		bool? Nov18_ { get; set; }

		/// <summary>
		/// December of block 18 at 357 ends the covered blocks. Corrected_ follows at 358.
		/// </summary>
		[ImportExportColumnName("40e Months of Coverage 18 December")]
        [DisplayOrder(357)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("C-Dec 18")]
		bool? Dec18_ { get; set; }

		/// <summary>
		/// Nullable with empty guidance text. It follows the covered blocks at DisplayOrder 358.
		/// </summary>
		[ImportExportColumnName("Corrected")]
        [DisplayOrder(358)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [SbaPrintColumnName("Corrected")]
		bool? Corrected_ { get; set; }

		/// <summary>
		/// Nullable like Corrected_, at DisplayOrder 359. No attribute relates the two flags to
		/// each other.
		/// </summary>
		[ImportExportColumnName("Void")]
        [DisplayOrder(359)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [SbaPrintColumnName("Void")]
		bool? Void_ { get; set; }

		/// <summary>
		/// Get-only like the other combined members at DisplayOrder 360 to 364, so the value comes
		/// from the implementing type. MaxLength(60) applies to that produced text whenever
		/// DataAnnotations validation runs over the object.
		/// </summary>
		[ImportExportColumnName("Issuer City State Country Zip")]
        [DisplayOrder(360)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(60)]
        string Issuer_City_state_country_zip_ { get; }

		/// <summary>
		/// Get-only, so import cannot fill it. It joins the responsible individual's place fields
		/// into one value capped at 60 characters.
		/// </summary>
		[ImportExportColumnName("Responsible City State Country Zip")]
        [DisplayOrder(361)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(60)]
        string Responsible_city_state_country_zip_ { get; }

		/// <summary>
		/// Get-only. The name is produced by the implementing type, and MaxLength(70) limits the
		/// joined text, not the First, Middle and Last parts.
		/// </summary>
		[ImportExportColumnName("Responsible First Middle Last")]
        [DisplayOrder(362)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(70)]
        string Responsible_First_Middle_Last_ { get; }

		/// <summary>
		/// Get-only with MaxLength(500). It gives print and display a single issuer address value
		/// alongside the separate Issuer_ fields.
		/// </summary>
		[ImportExportColumnName("Combined Issuer Address")]
        [DisplayOrder(363)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(500)]
        string Combined_Issuer_Address_ { get; }

		/// <summary>
		/// Get-only counterpart of Combined_Issuer_Address_ for the responsible individual, with
		/// the same 500-character cap.
		/// </summary>
		[ImportExportColumnName("Combined Responsible Address")]
        [DisplayOrder(364)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(500)]
        string Combined_Responsible_Address_ { get; }

		/// <summary>
		/// This is the only method on the interface; every other member is a data field described
		/// by its attributes. The implementing type decides the contents of the list.
		/// </summary>
		List<string> StateFilingList();
    }
}
