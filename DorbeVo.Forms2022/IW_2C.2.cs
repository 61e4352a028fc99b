using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022;

/// <summary>
/// Interface for W-2C Form.
/// <para>Form Year: 2022</para>
/// <para>Form Type: W-2C</para>
/// </summary>
[DataInterface]
[FormYear(2022)]
[FormType("W-2C")]
[ImportExportTitle("W-2C")]
[DisplayOrder(33)]
public interface IW_2C :IId 
{
	#region State Filing Configuration
	List<string> StateFilingList();
	#endregion

	#region Payer Information

	/// <summary>
	/// Employer identification number (EIN) 
	/// </summary>
	[IPayer("TinNumber")]
	[ImportExportColumnName("Employer identification number (EIN)")]
	[DisplayOrder(0)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
	[SbaPrintColumnName("P-EIN-Box b")]
	[Required]
	[MaxLength(11)]
	String? Employers_FED_EIN_ { get; set; }

	/// <summary>
	/// 
	/// <para>Print Order: 0</para>
	/// </summary>
	[ImportExportColumnName("Recipientfirstnameintial")]
	[DisplayOrder(0)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[SbaPrintColumnName("Box h EmpE 1st Name/Initial")]
	[Required]
	[MaxLength(250)]
	String? RecipientFirstNameIntial { get; }

	/// <summary>
	/// Employer Name
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("Name")]
	[ImportExportColumnName("Employer's name")]
	[DisplayOrder(1)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's Name must contain between 1 and 40 characters.")]
	[SbaPrintColumnName("P-Name 1-Box a 1")]
	[Required]
	[MaxLength(250)]
	String? Employers_name_ { get; set; }

	/// <summary>
	/// Employer Street Address (including apt. no.)
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("StreetAddress")]
	[ImportExportColumnName("Street address 1")]
	[DisplayOrder(2)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's Address 1 must contain between 1 and 250 characters.")]
	[SbaPrintColumnName("P-Addr Line 1-Box a 3")]
	[Required]
	[MaxLength(250)]
	String? Employers_address1_ { get; set; }

	/// <summary>
	/// Payer Street Address Line 2
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("StreetAddress2")]
	[ImportExportColumnName("Street address 2")]
	[DisplayOrder(3)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's Address 2 may  contain between 1 and 250 characters.")]
	[SbaPrintColumnName("P-Addr Line 2 -Box a 4")]
	[MaxLength(250)]
	String? Employers_address2_ { get; set; }

	/// <summary>
	/// Employer City Name
	/// <para>Max length: 60</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("City")]
	[ImportExportColumnName("City or town")]
	[DisplayOrder(4)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's City must contain between 1 and 60 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
	[SbaPrintColumnName("P-City")]
	[Required]
	[MaxLength(60)]
	String? Employers_city_ { get; set; }

	/// <summary>
	/// Employer State
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("State")]
	[ImportExportColumnName("State or province")]
	[DisplayOrder(5)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
	[SbaPrintColumnName("P-State")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? Employers_state_ { get; set; }

	/// <summary>
	/// Payer's Country
	/// <para>Max length: 100</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("Country ")]
	[ImportExportColumnName("Country ")]
	[DisplayOrder(6)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's Country code must be US. Please enter US in the field below.")]
	[Required]
	[ForceUppercase]
	[MaxLength(100)]
	String? Employers_country_ { get; set; }

	/// <summary>
	/// Payer Zip Code
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("PostalCode")]
	[ImportExportColumnName("ZIP code")]
	[DisplayOrder(7)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
	[SbaPrintColumnName("P-Zip")]
	[Required]
	[MaxLength(15)]
	String? Employers_code_ { get; set; }

	/// <summary>
	/// Payer Phone Number
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("PhoneNumber")]
	[ImportExportColumnName("Telephone no.")]
	[DisplayOrder(8)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
	[SbaPrintColumnName("P-Phone")]
	[Required]
	[MaxLength(25)]
	String? Employers_phone_ { get; set; }

	/// <summary>
	/// Employer's Email
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IPayer("Email")]
	[ImportExportColumnName("Email")]
	[DisplayOrder(9)]
	[PrintOrder(0)]
	[ImportExportExampleData("If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
	[MaxLength(250)]
	String? Employers_email_ { get; set; }

	#endregion

	#region Recipient Information
	/// <summary>
	/// Recipient Taxpayer Identification Number = TIN (e.g., SSN)
	/// <para>Max length: 11</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("TinNumber")]
	[ImportExportColumnName("Employee’s correct social security number (SSN)")]
	[DisplayOrder(10)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX.")]
	[SbaPrintColumnName("Box d - R Correct SSN")]
	[Required]
	[MaxLength(11)]
	String? Employees_SSN_ { get; set; }

	/// <summary>
	/// Recipient First Name
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("FirstName")]
	[ImportExportColumnName("Employee's first name")]
	[DisplayOrder(11)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
	[Required]
	[MaxLength(250)]
	String? Employees_first_ { get; set; }

	/// <summary>
	/// Recipient Middle Name
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("MiddleName")]
	[ImportExportColumnName("Employee's  middle initial")]
	[DisplayOrder(12)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Middle Initial must contain 1 alpha character.")]
	[Required]
	[MaxLength(250)]
	String? Initiat_ { get; set; }

	/// <summary>
	/// Recipient Last Name
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("LastName")]
	[ImportExportColumnName("Employee's last name")]
	[DisplayOrder(13)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank.")]
	[SbaPrintColumnName("Box h EmpE Last Name")]
	[Required]
	[MaxLength(250)]
	String? Employees_last_ { get; set; }

	/// <summary>
	/// Recipient Suffix
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("Suffix")]
	[ImportExportColumnName("Employee's suffix")]
	[DisplayOrder(14)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
	[SbaPrintColumnName("Box h EmpE Suffix")]
	[Required]
	[MaxLength(25)]
	String? Suff_ { get; set; }

	/// <summary>
	/// Recipient Street Address (including apt. no.)
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("StreetAddress1")]
	[ImportExportColumnName("Street address 1")]
	[DisplayOrder(15)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Address 1 must contain between 1 and 250 characters.")]
	[SbaPrintColumnName("R-Addr line 1")]
	[Required]
	[MaxLength(250)]
	String? Employees_address1_ { get; set; }

	/// <summary>
	/// Recipient Address line 2
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("StreetAddress2 ")]
	[ImportExportColumnName("Street address 2")]
	[DisplayOrder(16)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Address 2 may contain between 1 and 250 characters.")]
	[SbaPrintColumnName("R-Addr line 2")]
	[MaxLength(250)]
	String? Employees_address2_ { get; set; }

	/// <summary>
	/// Recipient City Name
	/// <para>Max length: 60</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("City")]
	[ImportExportColumnName("City or town")]
	[DisplayOrder(17)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's City must contain between 1 and 60 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
	[SbaPrintColumnName("R-City")]
	[Required]
	[MaxLength(60)]
	String? Employees_city_ { get; set; }

	/// <summary>
	/// Recipient State
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("State")]
	[ImportExportColumnName("State or province")]
	[DisplayOrder(18)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
	[SbaPrintColumnName("R-State")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? Employees_state_ { get; set; }

	/// <summary>
	/// Recipient Country
	/// <para>Max length: 100</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("Country")]
	[ImportExportColumnName("Country")]
	[DisplayOrder(19)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
	[SbaPrintColumnName("R-Country")]
	[Required]
	[ForceUppercase]
	[MaxLength(100)]
	String? Employees_country_ { get; set; }

	/// <summary>
	/// Recipient Zip Code
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("PostalCode ")]
	[ImportExportColumnName("ZIP code")]
	[DisplayOrder(20)]
	[PrintOrder(0)]
	[ImportExportExampleData("Employee's ZIp or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
	[SbaPrintColumnName("R-Zip")]
	[Required]
	[MaxLength(15)]
	String? Employees_code_ { get; set; }

	/// <summary>
	/// Recipient Phone Number
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("PhoneNumber")]
	[ImportExportColumnName("Telephone no.")]
	[DisplayOrder(21)]
	[PrintOrder(0)]
	[ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
	[MaxLength(25)]
	String? Employees_phone_ { get; set; }

	/// <summary>
	/// Recipient's Email
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
	[IRecipient("Email")]
	[ImportExportColumnName("Email")]
	[DisplayOrder(22)]
	[PrintOrder(0)]
	[ImportExportExampleData("If an employee  email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
	[MaxLength(250)]
	String? Employees_email_ { get; set; }

	#endregion Recipient Information

	#region Correction Information
	/// <summary>
	/// Box 1 - Wages, tips, other compensation ( *** REQUIRED ***  )
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("1. Previously reported Wages, tips, other compensation")]
	[DisplayOrder(23)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 1 Amt Prev")]
	[Required]
	decimal? Wages_tips_prev_ { get; set; }
	/// <summary>
	/// Box 1 - Wages, tips, other compensation ( *** REQUIRED ***  )
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("1. Correct information Wages, tips, other compensation")]
	[DisplayOrder(24)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 1 Amt Corr")]
	[Required]
	decimal? Wages_tips_corr_ { get; set; }
	/// <summary>
	/// Box 2 - Federal Income Tax Withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("2. Previously reported Federal income tax withheld")]
	[DisplayOrder(25)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 2 Amt Prev")]
	[Required]
	decimal? Federal_tax_withheld_prev_ { get; set; }
	/// <summary>
	/// Box 2 - Federal Income Tax Withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("2. Correct information Federal income tax withheld")]
	[DisplayOrder(26)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 2 Amt Corr")]
	[Required]
	decimal? Federal_tax_withheld_corr_ { get; set; }

	/// <summary>
	/// Box 3 - Social Security Wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("3. Previously reported Social security wages")]
	[DisplayOrder(27)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 3 Amt Prev")]
	[Required]
	decimal? Social_security_wages_prev_ { get; set; }
	/// <summary>
	/// Box 3 - Social Security Wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("3. Correct information Social security wages")]
	[DisplayOrder(28)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 3 Amt Corr")]
	[Required]
	decimal? Social_security_wages_corr_ { get; set; }

	/// <summary>
	/// Box 4 - Social Security Tax Withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("4. Previously reported Social security tax withheld")]
	[DisplayOrder(29)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 4 Amt Prev")]
	[Required]
	decimal? Social_security_withheld_prev_ { get; set; }
	/// <summary>
	/// Box 4 - Social Security Tax Withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("4. Correct information Social security tax withheld")]
	[DisplayOrder(30)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 4 Amt Corr")]
	[Required]
	decimal? Social_security_withheld_corr_ { get; set; }

	/// <summary>
	/// Box 5 - Medicare Wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("5. Previously reported Medicare wages and tips")]
	[DisplayOrder(31)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 5 Amt Prev")]
	[Required]
	decimal? Medicare_wages_prev_ { get; set; }
	/// <summary>
	/// Box 5 - Medicare Wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("5. Correct information Medicare wages and tips")]
	[DisplayOrder(32)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 5 Amt Corr")]
	[Required]
	decimal? Medicare_wages_corr_ { get; set; }

	/// <summary>
	/// Box 6 - Medicare Tax Withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("6. Previously reported Medicare tax withheld")]
	[DisplayOrder(33)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 6 Amt Prev")]
	[Required]
	decimal? Medicare_tax_withheld_prev_ { get; set; }
	/// <summary>
	/// Box 6 - Medicare Tax Withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("6. Correct information Medicare tax withheld")]
	[DisplayOrder(34)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 6 Amt Corr")]
	[Required]
	decimal? Medicare_tax_withheld_corr_ { get; set; }

	/// <summary>
	/// Box 7 - Social Security Tips
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("7. Previously reported Social security tips")]
	[DisplayOrder(35)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 7 Amt Prev")]
	[Required]
	decimal? Social_security_tips_prev_ { get; set; }
	/// <summary>
	/// Box 7 - Social Security Tips
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("7. Correct information Social security tips")]
	[DisplayOrder(36)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 7 Amt Corr")]
	[Required]
	decimal? Social_security_tips_corr_ { get; set; }

	/// <summary>
	/// Box 8 - Allocated tips
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("8. Previously reported Allocated tips")]
	[DisplayOrder(37)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 8 Amt Prev")]
	[Required]
	decimal? Allocated_tips_prev_ { get; set; }
	/// <summary>
	/// Box 8 - Allocated tips
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("8. Correct information Allocated tips")]
	[DisplayOrder(38)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 8 Amt Corr")]
	[Required]
	decimal? Allocated_tips_corr_ { get; set; }


	/// <summary>
	/// Box 10 - Dependent care benefits
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("10. Previously reported Dependent care benefits")]
	[DisplayOrder(39)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 10 Amt Prev")]
	[Required]
	decimal? Dependent_care_prev_ { get; set; }
	/// <summary>
	/// Box 10 - Dependent care benefits
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("10. Correct information Dependent care benefits")]
	[DisplayOrder(40)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 10 Amt Corr")]
	[Required]
	decimal? Dependent_care_corr_ { get; set; }

	/// <summary>
	/// Box 11 - Nonqualified plans
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("11. Previously reported Nonqualified plans")]
	[DisplayOrder(41)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 11 Amt Prev")]
	[Required]
	decimal? Nonqualified_457_prev_ { get; set; }
	/// <summary>
	/// Box 11 - Nonqualified plans
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("11. Correct information Nonqualified plans")]
	[DisplayOrder(42)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 11 Amt Corr")]
	[Required]
	decimal? Nonqualified_457_corr_ { get; set; }

	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12a. Previously reported Code A")]
	[DisplayOrder(43)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12a Code Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_a_prev_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12a. Correct information Code A")]
	[DisplayOrder(44)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12a Code Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_a_corr_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12a. Previously reported Amount A")]
	[DisplayOrder(45)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12a Amt Prev")]
	[Required]
	decimal? _12_prev_amt_a_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12a. Correct information Amount A")]
	[DisplayOrder(46)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12a Amt Corr")]
	[Required]
	decimal? _12_corr_amt_a_ { get; set; }


	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12b. Previously reported Code B")]
	[DisplayOrder(47)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12b Code Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_b_prev_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12b. Correct information Code B")]
	[DisplayOrder(48)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12b Code Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_b_corr_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12b. Previously reported Amount B")]
	[DisplayOrder(49)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12b Amt Prev")]
	[Required]
	decimal? _12_prev_amt_b_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12b. Correct information Amount B")]
	[DisplayOrder(50)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12b Amt Corr")]
	[Required]
	decimal? _12_corr_amt_b_ { get; set; }


	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12c. Previously reported Code C")]
	[DisplayOrder(51)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12c Code Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_c_prev_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12c. Correct information Code C")]
	[DisplayOrder(52)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12c Code Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_c_corr_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12c. Previously reported Amount C")]
	[DisplayOrder(53)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12c Amt Prev")]
	[Required]
	decimal? _12_prev_amt_c_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12c. Correct information Amount C")]
	[DisplayOrder(54)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12c Amt Corr")]
	[Required]
	decimal? _12_corr_amt_c_ { get; set; }


	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12d. Previously reported Code D")]
	[DisplayOrder(55)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12d Code Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_d_prev_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12d. Correct information Code D")]
	[DisplayOrder(56)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
	[SbaPrintColumnName("Box 12d Code Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? _12_code_d_corr_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12d. Previously reported Amount D")]
	[DisplayOrder(57)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12d Amt Prev")]
	[Required]
	decimal? _12_prev_amt_d_ { get; set; }
	/// <summary>
	/// Idem
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("12d. Correct information Amount D")]
	[DisplayOrder(58)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 12d Amt Corr")]
	[Required]
	decimal? _12_corr_amt_d_ { get; set; }

	/// <summary>
	/// Box 13 - Statutory employee
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("13. Previously reported Statutory employee")]
	[DisplayOrder(59)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
	[SbaPrintColumnName("Box 13 CB 1 Prev")]
	[Required]
	bool? Statutory_employee_prev_ { get; set; }
	/// <summary>
	/// Box 13 - Statutory employee
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("13. Correct information Statutory employee")]
	[DisplayOrder(60)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
	[SbaPrintColumnName("Box 13 CB 1 Corr")]
	[Required]
	bool? Statutory_employee_corr_ { get; set; }

	/// <summary>
	/// Box 13 - Retirement plan
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("13. Previously reported Retirement plan")]
	[DisplayOrder(61)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
	[SbaPrintColumnName("Box 13 CB 2 Prev")]
	[Required]
	bool? Retirement_plan_prev_ { get; set; }
	/// <summary>
	/// Box 13 - Retirement plan
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("13. Correct information Retirement plan")]
	[DisplayOrder(62)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
	[SbaPrintColumnName("Box 13 CB 2 Corr")]
	[Required]
	bool? Retirement_plan_corr_ { get; set; }

	/// <summary>
	/// Box 13 - Third-party sick pay
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("13. Previously reported Third-party sick pay")]
	[DisplayOrder(63)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
	[SbaPrintColumnName("Box 13 CB 3 Prev")]
	[Required]
	bool? Thirdparty_sick_pay_prev_ { get; set; }
	/// <summary>
	/// Box 13 - Third-party sick pay
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("13. Correct information Third-party sick pay")]
	[DisplayOrder(64)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
	[SbaPrintColumnName("Box 13 CB 3 Corr")]
	[Required]
	bool? Thirdparty_sick_pay_corr_ { get; set; }

	/// <summary>
	/// Box 14 - Other A
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Previously reported Other A")]
	[DisplayOrder(65)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
	[SbaPrintColumnName("Box 14 line 1 Prev")]
	[Required]
	[MaxLength(25)]
	String? Other_prev_a_ { get; set; }
	/// <summary>
	/// Box 14 - Other A
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Correct information Other A")]
	[DisplayOrder(66)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
	[SbaPrintColumnName("Box 14 Line 1 Corr")]
	[Required]
	[MaxLength(25)]
	String? Other_corr_a_ { get; set; }
	/// <summary>
	/// Box 14 - Other A Amount
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Previously reported Other amount A")]
	[DisplayOrder(67)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 14 line 1 Amt Prev")]
	[Required]
	decimal? Other_amt_prev_a_ { get; set; }
	/// <summary>
	/// Box 14 - Other A Amount
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Correct information Other amount A")]
	[DisplayOrder(68)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 14 Line 1 Amt Corr")]
	[Required]
	decimal? Other_amt_corr_a_ { get; set; }

	/// <summary>
	/// Box 14 - Other B
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Previously reported Other B")]
	[DisplayOrder(69)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
	[SbaPrintColumnName("Box 14 line 2 Prev")]
	[Required]
	[MaxLength(25)]
	String? Other_prev_b_ { get; set; }
	/// <summary>
	/// Box 14 - Other B
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Correct information Other B")]
	[DisplayOrder(70)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
	[SbaPrintColumnName("Box 14 Line 2 Corr")]
	[Required]
	[MaxLength(25)]
	String? Other_corr_b_ { get; set; }
	/// <summary>
	/// Box 14 - Other B Amount
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Previously reported Other amount B")]
	[DisplayOrder(71)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 14 line 2 Amt Prev")]
	[Required]
	decimal? Other_amt_prev_b_ { get; set; }
	/// <summary>
	/// Box 14 - Other B Amount
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Correct information Other amount B")]
	[DisplayOrder(72)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 14 Line 2 Amt Corr")]
	[Required]
	decimal? Other_amt_corr_b_ { get; set; }


	/// <summary>
	/// Box 14 - Other C
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Previously reported Other C")]
	[DisplayOrder(73)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
	[SbaPrintColumnName("Box 14 line 3 Prev")]
	[Required]
	[MaxLength(25)]
	String? Other_prev_c_ { get; set; }
	/// <summary>
	/// Box 14 - Other C
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Correct information Other C")]
	[DisplayOrder(74)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
	[SbaPrintColumnName("Box 14 Line 3 Corr")]
	[Required]
	[MaxLength(25)]
	String? Other_corr_c_ { get; set; }
	/// <summary>
	/// Box 14 - Other C Amount
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Previously reported Other amount C")]
	[DisplayOrder(75)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 14 line 3 Amt Prev")]
	[Required]
	decimal? Other_amt_prev_c_ { get; set; }
	/// <summary>
	/// Box 14 - Other C Amount
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("14. Correct information Other amount C")]
	[DisplayOrder(76)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 14 Line 3 Amt Corr")]
	[Required]
	decimal? Other_amt_corr_c_ { get; set; }


	/// <summary>
	/// The first State variable
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Previously reported State")]
	[DisplayOrder(77)]
	[PrintOrder(0)]
	[ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
	[SbaPrintColumnName("Box 15(1) ST Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? State_prev_a_ { get; set; }
	/// <summary>
	/// The first State variable
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Correct information State")]
	[DisplayOrder(78)]
	[PrintOrder(0)]
	[ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
	[SbaPrintColumnName("Box 15(1) ST Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? State_corr_a_ { get; set; }
	/// <summary>
	/// The first State Employers State Id no.
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Previously reported Employer’s state ID number")]
	[DisplayOrder(79)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
	[SbaPrintColumnName("Box 15(1) ID# Prev")]
	[Required]
	[MaxLength(15)]
	String? Employers_state_ID_prev_no_a_ { get; set; }
	/// <summary>
	/// The first State Employers State Id no.
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Correct information Employer’s state ID number")]
	[DisplayOrder(80)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
	[SbaPrintColumnName("Box 15(1) ID# Corr")]
	[Required]
	[MaxLength(15)]
	String? Employers_state_ID_corr_no_a_ { get; set; }
	/// <summary>
	/// The first State wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("16. Previously reported State wages, tips, etc.")]
	[DisplayOrder(81)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 16(1) Amt Prev")]
	[Required]
	decimal? State_wages_tips_prev_a_ { get; set; }
	/// <summary>
	/// The first State wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("16. Correct information State wages, tips, etc.")]
	[DisplayOrder(82)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 16(1) Amt Corr")]
	[Required]
	decimal? State_wages_tips_corr_a_ { get; set; }
	/// <summary>
	/// The first State wages Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("17. Previously reported State income tax")]
	[DisplayOrder(83)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 17(1) Amt Prev")]
	[Required]
	decimal? State_income_tax_prev_a_ { get; set; }
	/// <summary>
	/// The first State wages Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("17. Correct information State income tax")]
	[DisplayOrder(84)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 17(1) Amt Corr")]
	[Required]
	decimal? State_income_tax_corr_a_ { get; set; }
	/// <summary>
	/// The first State Local wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("18. Previously reported Local wages, tips, etc.")]
	[DisplayOrder(85)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 18(1) Amt Prev")]
	[Required]
	decimal? Local_wages_tips_prev_a_ { get; set; }
	/// <summary>
	/// The first State Local wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("18. Correct information Local wages, tips, etc.")]
	[DisplayOrder(86)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 18(1) Amt Corr")]
	[Required]
	decimal? Local_wages_tips_corr_a_ { get; set; }
	/// <summary>
	/// The first State Local Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("19. Previously reported Local income tax")]
	[DisplayOrder(87)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 19(1) Amt Prev")]
	[Required]
	decimal? Local_income_tax_prev_a_ { get; set; }
	/// <summary>
	/// The first State Local Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("19. Correct information Local income tax")]
	[DisplayOrder(88)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 19(1) Amt Corr")]
	[Required]
	decimal? Local_income_tax_corr_a_ { get; set; }
	/// <summary>
	/// The first State Locality Name
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("20. Previously reported Locality name")]
	[DisplayOrder(89)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha characters allowed is 7.")]
	[SbaPrintColumnName("Box 20(1) Text Prev")]
	[Required]
	[MaxLength(15)]
	String? Locality_name_prev_a_ { get; set; }
	/// <summary>
	/// The first State Locality Name
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("20. Correct information Locality name")]
	[DisplayOrder(90)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha characters allowed is 7.")]
	[SbaPrintColumnName("Box 20(1) Text Corr")]
	[Required]
	[MaxLength(15)]
	String? Locality_name_corr_a_ { get; set; }
	/// <summary>
	/// The Second State variable
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Previously reported State")]
	[DisplayOrder(91)]
	[PrintOrder(0)]
	[ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
	[SbaPrintColumnName("Box 15(2) ST Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? State_prev_b_ { get; set; }
	/// <summary>
	/// The Second State variable
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Correct information State")]
	[DisplayOrder(92)]
	[PrintOrder(0)]
	[ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
	[SbaPrintColumnName("Box 15(2) ST Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? State_corr_b_ { get; set; }
	/// <summary>
	/// The Second State Employers State Id no.
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Previously reported Employer’s state ID number")]
	[DisplayOrder(93)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
	[SbaPrintColumnName("Box 15(2) ID# Prev")]
	[Required]
	[MaxLength(15)]
	String? Employers_state_ID_prev_no_b_ { get; set; }
	/// <summary>
	/// The Second State Employers State Id no.
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("15. Correct information Employer’s state ID number")]
	[DisplayOrder(94)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
	[SbaPrintColumnName("Box 15(2) ID# Corr")]
	[Required]
	[MaxLength(15)]
	String? Employers_state_ID_corr_no_b_ { get; set; }
	/// <summary>
	/// The Second State wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("16. Previously reported State wages, tips, etc.")]
	[DisplayOrder(95)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 16(2) Amt Prev")]
	[Required]
	decimal? State_wages_tips_prev_b_ { get; set; }
	/// <summary>
	/// The Second State wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("16. Correct information State wages, tips, etc.")]
	[DisplayOrder(96)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 16(2) Amt Corr")]
	[Required]
	decimal? State_wages_tips_corr_b_ { get; set; }
	/// <summary>
	/// The Second State wages Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("17. Previously reported State income tax")]
	[DisplayOrder(97)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 17(2) Amt Prev")]
	[Required]
	decimal? State_income_tax_prev_b_ { get; set; }
	/// <summary>
	/// The Second State wages Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("17. Correct information State income tax")]
	[DisplayOrder(98)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 17(2) Amt Corr")]
	[Required]
	decimal? State_income_tax_corr_b_ { get; set; }
	/// <summary>
	/// The Second State Local wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("18. Previously reported Local wages, tips, etc.")]
	[DisplayOrder(99)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 18(2) Amt Prev")]
	[Required]
	decimal? Local_wages_tips_prev_b_ { get; set; }
	/// <summary>
	/// The Second State Local wages
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("18. Correct information Local wages, tips, etc.")]
	[DisplayOrder(100)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 18(2) Amt Corr")]
	[Required]
	decimal? Local_wages_tips_corr_b_ { get; set; }
	/// <summary>
	/// The Second State Local Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("19. Previously reported Local income tax")]
	[DisplayOrder(101)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 19(2) Amt Prev")]
	[Required]
	decimal? Local_income_tax_prev_b_ { get; set; }
	/// <summary>
	/// The Second State Local Tax withheld
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("19. Correct information Local income tax")]
	[DisplayOrder(102)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum numeric characters allowed is 11.")]
	[SbaPrintColumnName("Box 19(2) Amt Corr")]
	[Required]
	decimal? Local_income_tax_corr_b_ { get; set; }
	/// <summary>
	/// The Second State Locality Name
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("20. Previously reported Locality name")]
	[DisplayOrder(103)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha characters allowed is 7.")]
	[SbaPrintColumnName("Box 20(2) Text Prev")]
	[Required]
	[MaxLength(15)]
	String? Locality_name_prev_b_ { get; set; }
	/// <summary>
	/// The Second State Locality Name
	/// <para>Max length: 15</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("20. Correct information Locality name")]
	[DisplayOrder(104)]
	[PrintOrder(0)]
	[ImportExportExampleData("Maximum alpha characters allowed is 7.")]
	[SbaPrintColumnName("Box 20(2) Text Corr")]
	[Required]
	[MaxLength(15)]
	String? Locality_name_corr_b_ { get; set; }
	/// <summary>
	/// Kind of Payer
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName(" Previously reported Kind of Payer")]
	[DisplayOrder(105)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter only the alpha character of the code: A = 943 (Agricultural) H = Household Payer's M = Military Q = Medicare Government Emp. X = Railroad (CT-1) F = 944 (Annual) R = 941 (Regular)")]
	[SbaPrintColumnName("Kind of payer - Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? Kind_of_Payer_Previous_ { get; set; }
	/// <summary>
	/// Kind of Payer
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Correct information Kind of Payer")]
	[DisplayOrder(106)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter only the alpha character of the code: A = 943 (Agricultural) H = Household Payer's M = Military Q = Medicare Government Emp. X = Railroad (CT-1) F = 944 (Annual) R = 941 (Regular)")]
	[SbaPrintColumnName("Kind of payer - Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? Kind_of_Payer_Corrected_ { get; set; }
	/// <summary>
	/// Kind of Employer
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName(" Previously reported Kind of Employer")]
	[DisplayOrder(107)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter only the alpha character of the code: F = Federal govt. S = State/local non-501c T = 501c non-govt Y = State/local 501c N = None Apply")]
	[SbaPrintColumnName("Kind of employer - Prev")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? Kind_of_Employer_Previous_ { get; set; }
	/// <summary>
	/// Kind of Employer
	/// <para>Max length: 25</para>
	/// <para>Force to uppercase: true</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Correct information Kind of Employer")]
	[DisplayOrder(108)]
	[PrintOrder(0)]
	[ImportExportExampleData("Enter only the alpha character of the code: F = Federal govt. S = State/local non-501c T = 501c non-govt Y = State/local 501c N = None Apply")]
	[SbaPrintColumnName("Kind of employer - Corr")]
	[Required]
	[ForceUppercase]
	[MaxLength(25)]
	String? Kind_of_Employer_Corrected_ { get; set; }
	/// <summary>
	/// Employer's City, State, Zip
	/// <para>Max length: 70</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Employers City State Zip")]
	[DisplayOrder(109)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[Required]
	[MaxLength(70)]
	String? Employers_City_State_Zip_ { get; }
    /// <summary>
    /// Employee's City, State, Zip
    /// <para>Max length: 70</para>
	/// <para>Print Order: 0</para>
    /// </summary>
    [ImportExportColumnName("Employees City State Zip")]
	[DisplayOrder(110)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[Required]
	[MaxLength(70)]
	String? Employees_City_State_Zip_ { get; }
    
	/// <summary>
	/// 
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Employees Prev Last")]
	[DisplayOrder(111)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[MaxLength(250)]
	String? Employees_prev_last_ { get; set; }

	/// <summary>
	/// Tax Year
	/// <para>Max length: 4</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Tax Year")]
	[DisplayOrder(112)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[SbaPrintColumnName("Box c-Year")]
	[Required]
	[DefaultValue("2022")]
	[MaxLength(4)]
	String? Tax_year_ { get; set; }

	/// <summary>
	/// 
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Prev Initiat")]
	[DisplayOrder(113)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[MaxLength(250)]
	String? Prev_Initiat_ { get; set; }
	/// <summary>
	/// Recipient Previous Name
	/// <para>Max length: 250</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Employees Prev Name")]
	[DisplayOrder(114)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[SbaPrintColumnName("Box g Prev EmpE Name")]
	[MaxLength(250)]
	String? Employees_prev_name_ { get; set; }

	/// <summary>
	/// 
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Corrected Ssn")]
	[DisplayOrder(115)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[SbaPrintColumnName("Box e CB SSN or Name")]
	bool? Corrected_SSN_ { get; set; }

	/// <summary>
	/// 
	/// <para>Max length: 25</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Prev Suff")]
	[DisplayOrder(116)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[MaxLength(25)]
	String? Prev_suff_ { get; set; }
	/// <summary>
	/// Recipient Previous Taxpayer Identification Number (e.g., SSN)
	/// <para>Max length: 11</para>
	/// <para>Print Order: 0</para>
	/// </summary>
    [ImportExportColumnName("Employees Prev Ssn")]
	[DisplayOrder(117)]
	[PrintOrder(0)]
	[ImportExportExampleData("")]
	[SbaPrintColumnName("Box f Prev EmpE SSN")]
	[MaxLength(11)]
	String? Employees_prev_SSN_ { get; set; }
	#endregion Correction Information
}
