/*
 * Declares the 2022 1095-C statement record as an interface that carries metadata only. Each
 * read-write property is one import/export column, and its attributes give the header text,
 * DisplayOrder position, length cap, help text and print column. DisplayOrder runs through the
 * employer fields, the employee fields, age and plan month, then four 13-column groups: offer
 * code, contribution, safe-harbor code and ZIP. Each group puts its all-12 column first and then
 * January to December. A self-insured flag comes before thirteen 18-column covered-individual
 * blocks, followed by Void, Corrected and five get-only combined strings that the implementing
 * type computes. Nullable decimal?, bool? and DateTime? keep a blank cell as null.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
	/// <summary>
	/// Field layout for one 2022 1095-C statement, one record per employee. Each property is one
	/// import/export column, and its attributes supply the header text, display position, length
	/// cap, help text and print column. FormYear and FormType tie the whole layout to the 2022
	/// "1095-C" form, so a field added here belongs to that year only.
	/// </summary>
	[DataInterface]
	[FormYear(2022)]
	[FormType("1095-C")]
	[ImportExportTitle("1095-C")]
	[DisplayOrder(29)]
	public interface I_1095_C : IId
	{
		/// <summary>
		/// This is a method, not a property, so it carries none of the column attributes the
		/// properties below use. It returns a list rather than one value, so a record can report
		/// any number of entries, including none.
		/// </summary>
		List<string> StateFilingList();
		/// <summary>
		/// Required is the DataAnnotations attribute, so validation fails on null and, by default,
		/// on an empty string. The EIN format XX-XXXXXXX is 10 characters (9 digits and one
		/// hyphen), inside the cap of 15. PrintOrder is 0 on every property in this interface, so
		/// it ranks no field above another here; DisplayOrder carries the column sequence.
		/// </summary>
		[IPayer("TinNumber")]
		[ImportExportColumnName("Employer identification number (EIN)")]
		[Required]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
		[SbaPrintColumnName("P-TIN")]
		[MaxLength(15)]
		string Employer_EIN_ { get; set; }
		/// <summary>
		/// Last name for covered individual 10, capped at 40 like the other covered last names. Its
		/// help text is empty and it declares no SbaPrintColumnName, so no print column maps to it.
		/// </summary>
		[ImportExportColumnName("Covered Lastname10")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
		string Covered_LastName10_ { get; set; }
		/// <summary>
		/// Opens the employer block, DisplayOrder 1 to 9, where every field carries an IPayer tag.
		/// Within the block, name, street 1, city, state, ZIP, country and phone are Required;
		/// street 2 and email may be null or empty.
		/// </summary>
		[IPayer("Name")]
		[ImportExportColumnName("Employer's name")]
		[Required]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's Name must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Name 1")]
		[MaxLength(110)]
		string ALE_Name { get; set; }
		/// <summary>
		/// The employee's street field uses the same header text "Street address 1", so the column
		/// name alone does not pick out one column. The two differ in their IPayer/IRecipient tag
		/// and their DisplayOrder.
		/// </summary>
		[IPayer("StreetAddress")]
		[ImportExportColumnName("Street address 1")]
		[Required]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's Address 1 must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Addr Line 1")]
		[MaxLength(70)]
		string ALE_Street_Addresses { get; set; }
		/// <summary>
		/// Not Required, so null or empty passes validation. When a value is given it may run to
		/// 250 characters.
		/// </summary>
		[IPayer("StreetAddress2")]
		[ImportExportColumnName("Street address 2")]
		[DisplayOrder(3)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's Address 2 may  contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Addr Line 2")]
		[MaxLength(250)]
		string Employers_address_2 { get; set; }
		/// <summary>
		/// The employee city uses the same header "City". The cap is 22 characters. The help text's
		/// ban on dashes, slashes and periods is carried by no attribute on this property.
		/// </summary>
		[IPayer("City")]
		[ImportExportColumnName("City")]
		[Required]
		[DisplayOrder(4)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[SbaPrintColumnName("P-City")]
		[MaxLength(22)]
		string ALE_City_Town_ { get; set; }
		/// <summary>
		/// ForceUppercase sits on this state field and on every code column below: country, offer
		/// codes and safe-harbor codes. It does not sit on free-text fields.
		/// </summary>
		[IPayer("State")]
		[ImportExportColumnName("State")]
		[Required]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
		[SbaPrintColumnName("P-State")]
		[ForceUppercase]
		[MaxLength(17)]
		string ALE_State_province_ { get; set; }
		/// <summary>
		/// A 9-digit ZIP written with its hyphen, XXXXX-XXXX, is 10 characters and fits the cap of
		/// 16. A 5-digit ZIP is 5 characters.
		/// </summary>
		[IPayer("PostalCode")]
		[ImportExportColumnName("ZIP code")]
		[Required]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("P-Zip")]
		[MaxLength(16)]
		string ALE_ZIP_Foreign_ { get; set; }
		/// <summary>
		/// MaxLength(2) holds exactly one two-letter code, and DefaultValue supplies "US", the only
		/// value the help text accepts for the employer. Unlike the employee country, this field
		/// has no ForceUppercase.
		/// </summary>
		[IPayer("Country")]
		[ImportExportColumnName("Country")]
		[Required]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's Country code must be US. Please enter US in the field below.")]
		[SbaPrintColumnName("P-Country")]
		[DefaultValue("US")]
		[MaxLength(2)]
		string ALE_Country_ { get; set; }
		/// <summary>
		/// Ten digits written as XXX-XXX-XXXX come to 12 characters, well under the cap of 30. The
		/// help text says hyphens are added after import when they are left out.
		/// </summary>
		[IPayer("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[Required]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[SbaPrintColumnName("P-Phone")]
		[MaxLength(30)]
		string Employer_Tel_number_ { get; set; }
		/// <summary>
		/// Optional, and it has no SbaPrintColumnName, so no print column is mapped to the employer
		/// email.
		/// </summary>
		[IPayer("Email")]
		[ImportExportColumnName("Email")]
		[DisplayOrder(9)]
		[PrintOrder(0)]
		[ImportExportExampleData("If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
		[MaxLength(250)]
		string Payer_email_ { get; set; }
		/// <summary>
		/// Opens the employee block, DisplayOrder 10 to 22, where every field carries an IRecipient
		/// tag. IRecipient("TinNumber") uses the same key name as the employer EIN's IPayer tag.
		/// The SSN format XXX-XX-XXXX is 11 characters, inside the cap of 15.
		/// </summary>
		[IRecipient("TinNumber")]
		[ImportExportColumnName("Employee’s social security number")]
		[Required]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX.")]
		[SbaPrintColumnName("R-TIN")]
		[MaxLength(15)]
		string Employee_SSN_ { get; set; }
		/// <summary>
		/// Optional, for a company entered in the last name, and capped at 40.
		/// </summary>
		[IRecipient("FirstName")]
		[ImportExportColumnName("Employee's first name")]
		[DisplayOrder(11)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
		[SbaPrintColumnName("R-First name")]
		[MaxLength(40)]
		string Employee_First_name_ { get; set; }
		/// <summary>
		/// Optional and capped at 20. No SbaPrintColumnName is given, so the middle initial has no
		/// mapped print column.
		/// </summary>
		[IRecipient("MiddleName")]
		[ImportExportColumnName("Employee's  middle initial")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Middle Initial must contain 1 alpha character.")]
		[MaxLength(20)]
		string Employee_Middle_name_ { get; set; }
		/// <summary>
		/// Required, so unlike the first name a null or empty last name fails validation. The help
		/// text says a company with a single name goes here alone. Capped at 40 and printed to
		/// "R-Last name".
		/// </summary>
		[IRecipient("LastName")]
		[ImportExportColumnName("Employee's last name")]
		[Required]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank.")]
		[SbaPrintColumnName("R-Last name")]
		[MaxLength(40)]
		string Employee_Last_name_ { get; set; }
		/// <summary>
		/// Optional, capped at 25, and without a print column mapping.
		/// </summary>
		[IRecipient("Suffix")]
		[ImportExportColumnName("Employee's suffix")]
		[DisplayOrder(14)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[MaxLength(25)]
		string Employees_suffix_ { get; set; }
		/// <summary>
		/// The employer's first street line uses the same header "Street address 1". This one is
		/// told apart by its IRecipient tag and DisplayOrder 15.
		/// </summary>
		[IRecipient("StreetAddress1")]
		[ImportExportColumnName("Street address 1")]
		[Required]
		[DisplayOrder(15)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Address 1 must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("R-Addr line 1")]
		[MaxLength(70)]
		string Employee_Street_Addresses { get; set; }
		/// <summary>
		/// Optional, like the employer's second address line. When filled, it may run to 250
		/// characters.
		/// </summary>
		[IRecipient("StreetAddress2")]
		[ImportExportColumnName("Street address 2")]
		[DisplayOrder(16)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Address 2 may contain between 1 and 40 characters.")]
		[SbaPrintColumnName("R-Addr line 2")]
		[MaxLength(250)]
		string Emploee_Street_Address2 { get; set; }
		/// <summary>
		/// The employer city uses the same header "City". The 22-character cap matches the employer
		/// city.
		/// </summary>
		[IRecipient("City")]
		[ImportExportColumnName("City")]
		[Required]
		[DisplayOrder(17)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[SbaPrintColumnName("R-City")]
		[MaxLength(22)]
		string Employee_City_town_ { get; set; }
		/// <summary>
		/// The employer state uses the same header "State". The length cap and ForceUppercase also
		/// match the employer state.
		/// </summary>
		[IRecipient("State")]
		[ImportExportColumnName("State")]
		[Required]
		[DisplayOrder(18)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
		[SbaPrintColumnName("R-State")]
		[ForceUppercase]
		[MaxLength(17)]
		string Employee_State_Province_ { get; set; }
		/// <summary>
		/// The cap of 16 leaves room for foreign postal codes. A US ZIP+4 with hyphen needs 10 of
		/// those characters.
		/// </summary>
		[IRecipient("PostalCode")]
		[ImportExportColumnName("ZIP code")]
		[Required]
		[DisplayOrder(19)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("R-Zip")]
		[MaxLength(16)]
		string Employee_ZIP_Foreign_Code_ { get; set; }
		/// <summary>
		/// DefaultValue is "US", but any two-letter code from the Country Codes tab is accepted
		/// here, not only US. MaxLength(2) rules out longer names such as "USA".
		/// </summary>
		[IRecipient("Country")]
		[ImportExportColumnName("Country")]
		[Required]
		[DisplayOrder(20)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
		[SbaPrintColumnName("R-Country")]
		[DefaultValue("US")]
		[ForceUppercase]
		[MaxLength(2)]
		string Employee_Country_ { get; set; }
		/// <summary>
		/// Optional, and no print column is mapped. The same phone rule applies as for the
		/// employer: XXX-XXX-XXXX is 12 characters against a cap of 30.
		/// </summary>
		[IRecipient("PhoneNumber")]
		[ImportExportColumnName("Telephone no")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[MaxLength(30)]
		string Recipient_phone_ { get; set; }
		/// <summary>
		/// Optional, and no print column is mapped. Per the help text, a filled address lets the
		/// employee be asked for consent to electronic delivery.
		/// </summary>
		[IRecipient("Email")]
		[ImportExportColumnName("Email")]
		[DisplayOrder(22)]
		[PrintOrder(0)]
		[ImportExportExampleData("If an employee email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
		[MaxLength(250)]
		string Recipient_email_ { get; set; }
		/// <summary>
		/// Stored as a string capped at 3 characters, so "45" and "100" fit but "1000" does not. No
		/// attribute checks that the value is numeric.
		/// </summary>
		[ImportExportColumnName("Employee's Age on January 1")]
		[DisplayOrder(23)]
		[PrintOrder(0)]
		[ImportExportExampleData("Up to three numeric characters")]
		[SbaPrintColumnName("Employees Age on Jan 1")]
		[MaxLength(3)]
		string Employee__Age_Jan_First_ { get; set; }
		/// <summary>
		/// No MaxLength is declared, so the two-digit rule rests only on the help text. Because the
		/// value is a string, it keeps a leading zero such as "01"; a numeric type would drop it.
		/// </summary>
		[ImportExportColumnName("Plan Start Month")]
		[DisplayOrder(24)]
		[PrintOrder(0)]
		[ImportExportExampleData("Plan Start Month is a 2-digit number")]
		[SbaPrintColumnName("Plan Start Month")]
		string Plan_start_month_fmt_ { get; set; }
		/// <summary>
		/// Offer codes form a group of 13 columns at DisplayOrder 25 to 37: the all-12-months code
		/// first, then January to December. By the help text, when this all-12 code is filled, each
		/// monthly code stays blank. MaxLength(2) fits one code such as "1E".
		/// </summary>
		[ImportExportColumnName("Offer of coverage all 12 months")]
		[DisplayOrder(25)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code All12")]
		[ForceUppercase]
		[MaxLength(2)]
		string _12months_Offer_Coverage_ { get; set; }
		/// <summary>
		/// Each monthly code lines up with the contribution and safe-harbor columns of the same
		/// month. Jan_Coverage_ pairs with Employee_Contr_Jan_ and Section_4980H_Jan_.
		/// </summary>
		[ImportExportColumnName("Offer of coverage January")]
		[DisplayOrder(26)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Jan")]
		[ForceUppercase]
		[MaxLength(2)]
		string Jan_Coverage_ { get; set; }
		/// <summary>
		/// February offer code, DisplayOrder 27 = 25 + 2. Its February contribution sits 13 places
		/// later at 40 and its safe-harbor code at 53, so every monthly group keeps the same month
		/// spacing.
		/// </summary>
		[ImportExportColumnName("Offer of coverage February")]
		[DisplayOrder(27)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Feb")]
		[ForceUppercase]
		[MaxLength(2)]
		string Feb_Coverage_ { get; set; }
		/// <summary>
		/// March code at 28. It takes at most two characters, so a code such as "1A" fits and any
		/// third character goes over MaxLength(2).
		/// </summary>
		[ImportExportColumnName("Offer of coverage March")]
		[DisplayOrder(28)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Mar")]
		[ForceUppercase]
		[MaxLength(2)]
		string Mar_Coverage_ { get; set; }
		/// <summary>
		/// April code at 29. The help text lists 1A to 1U, but no attribute limits the value to
		/// that list, so only the length cap and ForceUppercase are declared here.
		/// </summary>
		[ImportExportColumnName("Offer of coverage April")]
		[DisplayOrder(29)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Apr")]
		[ForceUppercase]
		[MaxLength(2)]
		string Apr_Coverage_ { get; set; }
		/// <summary>
		/// May code at 30. Per the help text it stays blank when _12months_Offer_Coverage_ is
		/// filled, yet nothing in this interface ties the two properties together.
		/// </summary>
		[ImportExportColumnName("Offer of coverage May")]
		[DisplayOrder(30)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code May")]
		[ForceUppercase]
		[MaxLength(2)]
		string May_Coverage_ { get; set; }
		/// <summary>
		/// June code at 31, printed to "Coverage Offer Code Jun". Print names shorten months to
		/// three letters, while the import headers spell them out.
		/// </summary>
		[ImportExportColumnName("Offer of coverage June")]
		[DisplayOrder(31)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Jun")]
		[ForceUppercase]
		[MaxLength(2)]
		string Jun_Coverage_ { get; set; }
		/// <summary>
		/// July code at 32. No monthly offer code is Required, so a blank cell leaves a null or
		/// empty string that passes validation.
		/// </summary>
		[ImportExportColumnName("Offer of coverage July")]
		[DisplayOrder(32)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Jul")]
		[ForceUppercase]
		[MaxLength(2)]
		string Jul_Coverage_ { get; set; }
		/// <summary>
		/// August code at 33. Its contribution is Employee_Contr_Aug_ at 46 and its safe-harbor
		/// code is Section_4980H_Aug_ at 59, each 13 places further on.
		/// </summary>
		[ImportExportColumnName("Offer of coverage August")]
		[DisplayOrder(33)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Aug")]
		[ForceUppercase]
		[MaxLength(2)]
		string Aug_Coverage_ { get; set; }
		/// <summary>
		/// September code at 34. The property name uses "Sept", the print column "Sep", and the
		/// header spells out "September"; each is a separate string.
		/// </summary>
		[ImportExportColumnName("Offer of coverage September")]
		[DisplayOrder(34)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Sep")]
		[ForceUppercase]
		[MaxLength(2)]
		string Sept_Coverage_ { get; set; }
		/// <summary>
		/// October code at 35, paired with the October contribution at 48 and the October
		/// safe-harbor code at 61.
		/// </summary>
		[ImportExportColumnName("Offer of coverage October")]
		[DisplayOrder(35)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Oct")]
		[ForceUppercase]
		[MaxLength(2)]
		string Oct_Coverage_ { get; set; }
		/// <summary>
		/// November code at 36. Like each code column it carries ForceUppercase, while the November
		/// contribution, a decimal?, has no case or length attribute at all.
		/// </summary>
		[ImportExportColumnName("Offer of coverage November")]
		[DisplayOrder(36)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1I 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Nov")]
		[ForceUppercase]
		[MaxLength(2)]
		string Nov_Coverage_ { get; set; }
		/// <summary>
		/// December code at 37, the last of the offer group. DisplayOrder 38 opens the contribution
		/// group with its all-12 amount.
		/// </summary>
		[ImportExportColumnName("Offer of coverage December")]
		[DisplayOrder(37)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank.")]
		[SbaPrintColumnName("Coverage Offer Code Dec")]
		[ForceUppercase]
		[MaxLength(2)]
		string Dec_Coverage_ { get; set; }
		/// <summary>
		/// Contributions form a group of 13 columns at DisplayOrder 38 to 50, all-12 first. As a
		/// decimal?, a blank cell is null and stays distinct from 0.00. The help text allows an
		/// amount only after offer code 1B, 1C, 1D, 1E, 1J or 1K. When the all-12 amount is used,
		/// for example 95.50, each month holds 0.00. MaxLength is not applied because it targets
		/// strings and arrays, not decimals.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  all 12 months")]
		[DisplayOrder(38)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field. If you enter an amount for all 12 months, all other month fields should 0.00.")]
		[SbaPrintColumnName("Employee Share All12")]
		decimal? Employee_Contr_12Months_ { get; set; }
		/// <summary>
		/// A monthly amount belongs to the offer code of the same month. For example, a January
		/// amount goes with the code in Jan_Coverage_.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  January")]
		[DisplayOrder(39)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Jan")]
		decimal? Employee_Contr_Jan_ { get; set; }
		/// <summary>
		/// February amount at DisplayOrder 40 = 38 + 2. As a decimal it holds base-ten values
		/// exactly, so 95.50 reads back as 95.50 with no binary rounding.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  February")]
		[DisplayOrder(40)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Feb")]
		decimal? Employee_Contr_Feb_ { get; set; }
		/// <summary>
		/// March amount at 41. No range attribute is declared, so nothing in this interface limits
		/// the value to a particular range.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  March")]
		[DisplayOrder(41)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Mar")]
		decimal? Employee_Contr_Mar_ { get; set; }
		/// <summary>
		/// April amount at 42. Its help text leaves out the 0.00 rule of the all-12 column and asks
		/// for an amount only when April's own offer code is one of the six listed.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  April")]
		[DisplayOrder(42)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Apr")]
		decimal? Employee_Contr_Apr_ { get; set; }
		/// <summary>
		/// May amount at 43, printed to "Employee Share May". The import header has two spaces
		/// before "May", as each contribution header has before its month or "all 12 months".
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  May")]
		[DisplayOrder(43)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share May")]
		decimal? Employee_Contr_May_ { get; set; }
		/// <summary>
		/// June amount at 44. The offer code it depends on is Jun_Coverage_ at 31, thirteen places
		/// earlier.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  June")]
		[DisplayOrder(44)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Jun")]
		decimal? Employee_Contr_Jun_ { get; set; }
		/// <summary>
		/// July amount at 45, thirteen places after Jul_Coverage_ at 32 and thirteen before
		/// Section_4980H_Jul_ at 58.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  July")]
		[DisplayOrder(45)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Jul")]
		decimal? Employee_Contr_Jul_ { get; set; }
		/// <summary>
		/// August amount at 46. No MaxLength applies, so the stored precision is that of the
		/// decimal type, not a column width.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  August")]
		[DisplayOrder(46)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Aug")]
		decimal? Employee_Contr_Aug_ { get; set; }
		/// <summary>
		/// September amount at 47. The property name uses "Sept"; the print column is "Employee
		/// Share Sep".
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  September")]
		[DisplayOrder(47)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Sep")]
		decimal? Employee_Contr_Sept_ { get; set; }
		/// <summary>
		/// October amount at 48. If October's offer code is 1A, which is not one of the six listed
		/// codes, the help text expects this cell to stay blank.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  October")]
		[DisplayOrder(48)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Oct")]
		decimal? Employee_Contr_Oct_ { get; set; }
		/// <summary>
		/// November amount at 49, right after October at 48. The months run in calendar order with
		/// no gaps from 39 to 50.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  November")]
		[DisplayOrder(49)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Nov")]
		decimal? Employee_Contr_Nov_ { get; set; }
		/// <summary>
		/// December amount at 50, closing the contribution group. The safe-harbor group begins at
		/// 51 with its all-12 code.
		/// </summary>
		[ImportExportColumnName("Employee Required Contribution (see instructions)  December")]
		[DisplayOrder(50)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field.")]
		[SbaPrintColumnName("Employee Share Dec")]
		decimal? Employee_Contr_Dec_ { get; set; }
		/// <summary>
		/// Safe-harbor codes form a group of 13 columns at DisplayOrder 51 to 63, all-12 first. By
		/// the help text, a code entered here leaves the twelve monthly codes blank. MaxLength(2)
		/// fits one code.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) All 12 Months")]
		[DisplayOrder(51)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable). If a code is entered for all 12 months, all other month fields should be blank.")]
		[SbaPrintColumnName("Safe Harbor Code All12")]
		[ForceUppercase]
		[MaxLength(2)]
		string Safe_Habor_Other_Relieve_ { get; set; }
		/// <summary>
		/// Monthly safe-harbor codes run January to December at DisplayOrder 52 to 63. Each one
		/// pairs with the offer code of the same month.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) January")]
		[DisplayOrder(52)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Jan")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Jan_ { get; set; }
		/// <summary>
		/// February safe-harbor code at DisplayOrder 53 = 51 + 2, thirteen after the February
		/// contribution at 40.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) February")]
		[DisplayOrder(53)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Feb")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Feb_ { get; set; }
		/// <summary>
		/// March code at 54. The help text marks it "if applicable", so blank is an accepted value,
		/// and no attribute makes it Required.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) March")]
		[DisplayOrder(54)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Mar")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Mar_ { get; set; }
		/// <summary>
		/// April code at 55, capped at two characters. The monthly help texts, unlike the all-12
		/// one, state no rule about the other months.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) April")]
		[DisplayOrder(55)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Apr")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Apr_ { get; set; }
		/// <summary>
		/// May code at 56. All thirteen safe-harbor headers share the same long prefix, so the
		/// trailing month word is the only part that tells them apart.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) May")]
		[DisplayOrder(56)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code May")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_May_ { get; set; }
		/// <summary>
		/// June code at 57, print column "Safe Harbor Code Jun". It follows the same three-letter
		/// month scheme as the offer and contribution print names.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) June")]
		[DisplayOrder(57)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Jun")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Jun_ { get; set; }
		/// <summary>
		/// July code at 58. It pairs with Jul_Coverage_ at 32, twenty-six places earlier, which is
		/// two groups of thirteen.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) July")]
		[DisplayOrder(58)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Jul")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Jul_ { get; set; }
		/// <summary>
		/// August code at 59. As a string it keeps a code such as "2C" exactly as typed, digit
		/// first and letter second.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) August")]
		[DisplayOrder(59)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Aug")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Aug_ { get; set; }
		/// <summary>
		/// September code at 60. The property name ends in "Sept_", while the print column uses
		/// "Sep".
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) September")]
		[DisplayOrder(60)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Sep")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Sept_ { get; set; }
		/// <summary>
		/// October code at 61, twenty-six places after Oct_Coverage_ at 35 and thirteen after
		/// Employee_Contr_Oct_ at 48.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) October")]
		[DisplayOrder(61)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Oct")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Oct_ { get; set; }
		/// <summary>
		/// November code at 62. A third character goes over MaxLength(2), so a value can hold only
		/// one code.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) November")]
		[DisplayOrder(62)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Nov")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Nov_ { get; set; }
		/// <summary>
		/// December code at 63, the last safe-harbor column. The ZIP group starts at 64.
		/// </summary>
		[ImportExportColumnName("Section 4980H Safe Harbor and Other Relief (enter code, if applicable) December")]
		[DisplayOrder(63)]
		[PrintOrder(0)]
		[ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)")]
		[SbaPrintColumnName("Safe Harbor Code Dec")]
		[ForceUppercase]
		[MaxLength(2)]
		string Section_4980H_Dec_ { get; set; }
		/// <summary>
		/// ZIP codes form a group of 13 columns at DisplayOrder 64 to 76, all-12 first. Each is
		/// capped at 15 characters, which still fits XXXXX-XXXX at 10.
		/// </summary>
		[ImportExportColumnName("Zip Code All 12 Months")]
		[DisplayOrder(64)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code All12")]
		[MaxLength(15)]
		string ZIP_code_ { get; set; }
		/// <summary>
		/// January ZIP at 65 = 64 + 1. Its header has no leading space, unlike the headers from
		/// February through December.
		/// </summary>
		[ImportExportColumnName("Zip Code January")]
		[DisplayOrder(65)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Jan")]
		[MaxLength(15)]
		string Zip_code_january_ { get; set; }
		/// <summary>
		/// This header string starts with a space, as do the month ZIP headers through December.
		/// Trimming it changes the column name text this property carries.
		/// </summary>
		[ImportExportColumnName(" Zip Code February")]
		[DisplayOrder(66)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Feb")]
		[MaxLength(15)]
		string Zip_code_february_ { get; set; }
		/// <summary>
		/// March ZIP at 67, with one leading space in its header like February's. A 5-digit ZIP
		/// uses 5 of the 15 allowed characters.
		/// </summary>
		[ImportExportColumnName(" Zip Code March")]
		[DisplayOrder(67)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Mar")]
		[MaxLength(15)]
		string Zip_code_march_ { get; set; }
		/// <summary>
		/// This header string starts with two spaces, not one. Any change to the string changes the
		/// column name as written.
		/// </summary>
		[ImportExportColumnName("  Zip Code April")]
		[DisplayOrder(68)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Apr")]
		[MaxLength(15)]
		string Zip_code_april_ { get; set; }
		/// <summary>
		/// May ZIP at 69. The help text repeats the employer ZIP wording: 5 or 9 digits, with an
		/// optional hyphen after the fifth.
		/// </summary>
		[ImportExportColumnName(" Zip Code May")]
		[DisplayOrder(69)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code May")]
		[MaxLength(15)]
		string Zip_code_may_ { get; set; }
		/// <summary>
		/// June ZIP at 70, printed to "Zip Code Jun". Like each ZIP column in this group it has no
		/// Required attribute, so it may be blank.
		/// </summary>
		[ImportExportColumnName(" Zip Code June")]
		[DisplayOrder(70)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Jun")]
		[MaxLength(15)]
		string Zip_code_june_ { get; set; }
		/// <summary>
		/// July ZIP at 71. A value in the form XXXXX-XXXX takes 10 of the 15 allowed characters.
		/// </summary>
		[ImportExportColumnName(" Zip Code July")]
		[DisplayOrder(71)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Jul")]
		[MaxLength(15)]
		string Zip_code_july_ { get; set; }
		/// <summary>
		/// August ZIP at 72. Held as a string, a ZIP that begins with 0 keeps that digit, which a
		/// numeric type would drop.
		/// </summary>
		[ImportExportColumnName(" Zip Code August")]
		[DisplayOrder(72)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Aug")]
		[MaxLength(15)]
		string Zip_code_aug_ { get; set; }
		/// <summary>
		/// September ZIP at 73. The property name uses "sept", and the print column uses "Sep".
		/// </summary>
		[ImportExportColumnName(" Zip Code September")]
		[DisplayOrder(73)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Sep")]
		[MaxLength(15)]
		string Zip_code_sept_ { get; set; }
		/// <summary>
		/// October ZIP at 74, thirteen places after the October safe-harbor code at 61.
		/// </summary>
		[ImportExportColumnName(" Zip Code October")]
		[DisplayOrder(74)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Oct")]
		[MaxLength(15)]
		string Zip_code_oct_ { get; set; }
		/// <summary>
		/// November ZIP at 75. Its header, leading space included, is the exact column name text
		/// this property declares.
		/// </summary>
		[ImportExportColumnName(" Zip Code November")]
		[DisplayOrder(75)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Nov")]
		[MaxLength(15)]
		string Zip_code_nov_ { get; set; }
		/// <summary>
		/// December ZIP at 76, the last of the four monthly groups. DisplayOrder 77 is the
		/// self-insured flag.
		/// </summary>
		[ImportExportColumnName(" Zip Code December")]
		[DisplayOrder(76)]
		[PrintOrder(0)]
		[ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("Zip Code Dec")]
		[MaxLength(15)]
		string Zip_code_dec_ { get; set; }
		/// <summary>
		/// This is the "Employer Provided Self Insured Coverage" checkbox. As a bool?, a blank cell
		/// is null, and the help text treats blank as FALSE. Per the help text, the
		/// covered-individual blocks below are filled only when this is TRUE. No attribute links
		/// those fields to this flag.
		/// </summary>
		[ImportExportColumnName("Employer Provided Self Insured Coverage")]
		[DisplayOrder(77)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked.  Blank = FALSE. Note: If employer is Self-Insured enter all covered individuals in the subsequent columns.")]
		[SbaPrintColumnName("Employer Provided Self Insured CB")]
		bool? Covered_individuals_ { get; set; }
		/// <summary>
		/// Covered individual 1 of 13. Every block has 18 columns in this order: first name, middle
		/// initial, last name, SSN, date of birth, all-12 flag, then January to December. Block n
		/// starts at DisplayOrder 78 + 18*(n-1), so block 1 starts at 78, block 2 at 96 and block
		/// 13 at 294. Name print columns use the prefix "C&lt;n&gt;-", while the other print
		/// columns end in " &lt;n&gt;", as in "C-TIN 1".
		/// </summary>
		[ImportExportColumnName("First Name 1")]
		[DisplayOrder(78)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C1-First Name")]
		[MaxLength(40)]
		string Covered_FirstName1_ { get; set; }
		/// <summary>
		/// MaxLength(1) allows exactly one character, which matches the help text's single A-Z
		/// initial.
		/// </summary>
		[ImportExportColumnName("Middle Initial 1")]
		[DisplayOrder(79)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C1-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial1_ { get; set; }
		/// <summary>
		/// Capped at 40 characters, the same as the first name of each covered individual.
		/// </summary>
		[ImportExportColumnName("Last Name 1")]
		[DisplayOrder(80)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C1-Last Name")]
		[MaxLength(40)]
		string Covered_LastName1_ { get; set; }
		/// <summary>
		/// The format XXX-XX-XXXX is 9 digits plus 2 hyphens, 11 characters, exactly the cap. Any
		/// extra character, such as a trailing space, goes over it.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 SSN")]
		[DisplayOrder(81)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 1")]
		[MaxLength(11)]
		string Covered_SSN_TIN1_ { get; set; }
		/// <summary>
		/// As a DateTime?, null means blank. Per the help text, it is filled only when no SSN is
		/// given. In the MM/DD/YYYY form, 03/15/1990 is March 15, 1990.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 Date of Birth")]
		[DisplayOrder(82)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 1")]
		DateTime? Covered_DOB1_ { get; set; }
		/// <summary>
		/// As a bool?, null means blank, and the help text treats blank as FALSE. Unlike the
		/// offer-code group, the help text here sets no rule that the monthly flags stay empty when
		/// this is TRUE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 All 12 Months")]
		[DisplayOrder(83)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 1")]
		bool? Covered_all_12_months1_ { get; set; }
		/// <summary>
		/// The monthly flag names end in the block number. Jan1_ is January for individual 1, and
		/// Jan10_ is January for individual 10, so Jan1_ and Jan10_ are separate columns.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 January")]
		[DisplayOrder(84)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 1")]
		bool? Jan1_ { get; set; }
		/// <summary>
		/// February for individual 1 at DisplayOrder 85 = 78 + 7. As a bool? it has three states:
		/// null for a blank cell, true, or false.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 February")]
		[DisplayOrder(85)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 1")]
		bool? Feb1_ { get; set; }
		/// <summary>
		/// March for individual 1 at 86. The help text reads blank as FALSE, so by that text null
		/// and false mean the same here.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 March")]
		[DisplayOrder(86)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 1")]
		bool? Mar1_ { get; set; }
		/// <summary>
		/// April for individual 1 at 87, print column "C-Apr 1". The trailing 1 is the block
		/// number, not a month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 April")]
		[DisplayOrder(87)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 1")]
		bool? Apr1_ { get; set; }
		/// <summary>
		/// May for individual 1 at 88. This flag belongs to this covered person only; the
		/// employer-level May offer code is in May_Coverage_.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 May")]
		[DisplayOrder(88)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 1")]
		bool? May1_ { get; set; }
		/// <summary>
		/// June for individual 1 at 89. No attribute links this flag to Covered_all_12_months1_, so
		/// both may be true at once.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 June")]
		[DisplayOrder(89)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 1")]
		bool? Jun1_ { get; set; }
		/// <summary>
		/// July for individual 1 at 90, which is block start 78 plus offset 12, the seventh monthly
		/// flag.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 July")]
		[DisplayOrder(90)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 1")]
		bool? Jul1_ { get; set; }
		/// <summary>
		/// August for individual 1 at 91. Its header "Covered Individual 1 August" puts the block
		/// number before the month name.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 August")]
		[DisplayOrder(91)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 1")]
		bool? Aug1_ { get; set; }
		/// <summary>
		/// September for individual 1 at 92. The name Sep1_ uses "Sep", unlike the "Sept" in the
		/// employer-level contribution and safe-harbor names.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 September")]
		[DisplayOrder(92)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 1")]
		bool? Sep1_ { get; set; }
		/// <summary>
		/// October for individual 1 at 93 = 78 + 15. Not being a string, it carries no MaxLength.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 October")]
		[DisplayOrder(93)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 1")]
		bool? Oct1_ { get; set; }
		/// <summary>
		/// November for individual 1 at 94. The help text asks for the words TRUE or FALSE; the
		/// property holds only true, false or null.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 November")]
		[DisplayOrder(94)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 1")]
		bool? Nov1_ { get; set; }
		/// <summary>
		/// December for individual 1 at 95, the last column of block 1. Block 2 opens at 96 = 78 +
		/// 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 1 December")]
		[DisplayOrder(95)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 1")]
		bool? Dec1_ { get; set; }
		/// <summary>
		/// Covered individual 2, DisplayOrder 96 to 113, with the same 18-column layout as block 1.
		/// </summary>
		[ImportExportColumnName("First Name 2")]
		[DisplayOrder(96)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C2-First Name")]
		[MaxLength(40)]
		string Covered_FirstName2_ { get; set; }
		/// <summary>
		/// Middle initial of individual 2 at 97 = 96 + 1. Like block 1's, it is capped at one
		/// character.
		/// </summary>
		[ImportExportColumnName("Middle Initial 2")]
		[DisplayOrder(97)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C2-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial2_ { get; set; }
		/// <summary>
		/// Last name of individual 2 at 98, print "C2-Last Name". No covered-individual name field
		/// is Required, so a whole block may stay blank.
		/// </summary>
		[ImportExportColumnName("Last Name 2")]
		[DisplayOrder(98)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C2-Last Name")]
		[MaxLength(40)]
		string Covered_LastName2_ { get; set; }
		/// <summary>
		/// SSN of individual 2 at 99. The cap of 11 fits XXX-XX-XXXX; nine bare digits also fit,
		/// using 9 of the 11 characters.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 SSN")]
		[DisplayOrder(99)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 2")]
		[MaxLength(11)]
		string Covered_SSN_TIN2_ { get; set; }
		/// <summary>
		/// Birth date of individual 2 at 100. Both this and the SSN at 99 are optional; the help
		/// text asks for the date only when no SSN is given.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 Date of Birth")]
		[DisplayOrder(100)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 2")]
		DateTime? Covered_DOB2_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 2 at 101 = 96 + 5, print column "C-All12 2".
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 All 12 Months")]
		[DisplayOrder(101)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 2")]
		bool? Covered_all_12_months2_ { get; set; }
		/// <summary>
		/// January for individual 2 at 102. In print column "C-Jan 2", the 2 is the block number,
		/// not the month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 January")]
		[DisplayOrder(102)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 2")]
		bool? Jan2_ { get; set; }
		/// <summary>
		/// February for individual 2 at 103. Feb2_ is individual 2's February, while Feb1_ at 85
		/// belongs to individual 1.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 February")]
		[DisplayOrder(103)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 2")]
		bool? Feb2_ { get; set; }
		/// <summary>
		/// March for individual 2 at 104, print "C-Mar 2". Null stands for a blank cell.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 March")]
		[DisplayOrder(104)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 2")]
		bool? Mar2_ { get; set; }
		/// <summary>
		/// April for individual 2 at 105 = 96 + 9, one place after March and one before May.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 April")]
		[DisplayOrder(105)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 2")]
		bool? Apr2_ { get; set; }
		/// <summary>
		/// May for individual 2 at 106. The help text treats a blank as FALSE, the same as an
		/// explicit false.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 May")]
		[DisplayOrder(106)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 2")]
		bool? May2_ { get; set; }
		/// <summary>
		/// June for individual 2 at 107. The header differs from the other month headers of block 2
		/// only in its month word.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 June")]
		[DisplayOrder(107)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 2")]
		bool? Jun2_ { get; set; }
		/// <summary>
		/// July for individual 2 at 108, print column "C-Jul 2".
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 July")]
		[DisplayOrder(108)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 2")]
		bool? Jul2_ { get; set; }
		/// <summary>
		/// August for individual 2 at 109. No attribute ties it to Covered_all_12_months2_ at 101.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 August")]
		[DisplayOrder(109)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 2")]
		bool? Aug2_ { get; set; }
		/// <summary>
		/// September for individual 2 at 110 = 96 + 14.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 September")]
		[DisplayOrder(110)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 2")]
		bool? Sep2_ { get; set; }
		/// <summary>
		/// October for individual 2 at 111, print "C-Oct 2". A bool? has no length cap.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 October")]
		[DisplayOrder(111)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 2")]
		bool? Oct2_ { get; set; }
		/// <summary>
		/// November for individual 2 at 112, one place before the block's last column.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 November")]
		[DisplayOrder(112)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 2")]
		bool? Nov2_ { get; set; }
		/// <summary>
		/// December for individual 2 at 113, closing block 2. Block 3 starts at 114 = 96 + 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 2 December")]
		[DisplayOrder(113)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 2")]
		bool? Dec2_ { get; set; }
		/// <summary>
		/// Covered individual 3, DisplayOrder 114 to 131.
		/// </summary>
		[ImportExportColumnName("First Name 3")]
		[DisplayOrder(114)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C3-First Name")]
		[MaxLength(40)]
		string Covered_FirstName3_ { get; set; }
		/// <summary>
		/// Middle initial of individual 3 at 115. MaxLength(1) turns away a two-letter entry such
		/// as "AB".
		/// </summary>
		[ImportExportColumnName("Middle Initial 3")]
		[DisplayOrder(115)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C3-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial3_ { get; set; }
		/// <summary>
		/// Last name of individual 3 at 116, capped at 40. Unlike the first-name help text, this
		/// one omits the self-insured condition.
		/// </summary>
		[ImportExportColumnName("Last Name 3")]
		[DisplayOrder(116)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C3-Last Name")]
		[MaxLength(40)]
		string Covered_LastName3_ { get; set; }
		/// <summary>
		/// SSN of individual 3 at 117, print "C-TIN 3". The help text asks for hyphens, which the
		/// 11-character cap allows for exactly.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 SSN")]
		[DisplayOrder(117)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 3")]
		[MaxLength(11)]
		string Covered_SSN_TIN3_ { get; set; }
		/// <summary>
		/// Birth date of individual 3 at 118. As a DateTime? it stays null when the cell is blank,
		/// and the help text gives the MM/DD/YYYY form.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 Date of Birth")]
		[DisplayOrder(118)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 3")]
		DateTime? Covered_DOB3_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 3 at 119 = 114 + 5. Null is blank, which the help text reads
		/// as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 All 12 Months")]
		[DisplayOrder(119)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 3")]
		bool? Covered_all_12_months3_ { get; set; }
		/// <summary>
		/// January for individual 3 at 120 = 114 + 6, the first of its twelve monthly flags.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 January")]
		[DisplayOrder(120)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 3")]
		bool? Jan3_ { get; set; }
		/// <summary>
		/// February for individual 3 at 121, print column "C-Feb 3".
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 February")]
		[DisplayOrder(121)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 3")]
		bool? Feb3_ { get; set; }
		/// <summary>
		/// March for individual 3 at 122. Each block keeps this same offset, 8, for March.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 March")]
		[DisplayOrder(122)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 3")]
		bool? Mar3_ { get; set; }
		/// <summary>
		/// April for individual 3 at 123. The header "Covered Individual 3 April" carries the block
		/// number.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 April")]
		[DisplayOrder(123)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 3")]
		bool? Apr3_ { get; set; }
		/// <summary>
		/// May for individual 3 at 124. As a bool?, null, true and false are its only values.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 May")]
		[DisplayOrder(124)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 3")]
		bool? May3_ { get; set; }
		/// <summary>
		/// June for individual 3 at 125 = 114 + 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 June")]
		[DisplayOrder(125)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 3")]
		bool? Jun3_ { get; set; }
		/// <summary>
		/// July for individual 3 at 126, print column "C-Jul 3".
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 July")]
		[DisplayOrder(126)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 3")]
		bool? Jul3_ { get; set; }
		/// <summary>
		/// August for individual 3 at 127. No attribute links it to the all-12 flag at 119.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 August")]
		[DisplayOrder(127)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 3")]
		bool? Aug3_ { get; set; }
		/// <summary>
		/// September for individual 3 at 128. The property name uses "Sep".
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 September")]
		[DisplayOrder(128)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 3")]
		bool? Sep3_ { get; set; }
		/// <summary>
		/// October for individual 3 at 129, one place before November at 130.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 October")]
		[DisplayOrder(129)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 3")]
		bool? Oct3_ { get; set; }
		/// <summary>
		/// November for individual 3 at 130, print "C-Nov 3".
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 November")]
		[DisplayOrder(130)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 3")]
		bool? Nov3_ { get; set; }
		/// <summary>
		/// December for individual 3 at 131 = 114 + 17, the block's last column. Block 4 starts at
		/// 132.
		/// </summary>
		[ImportExportColumnName("Covered Individual 3 December")]
		[DisplayOrder(131)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 3")]
		bool? Dec3_ { get; set; }
		/// <summary>
		/// Covered individual 4, DisplayOrder 132 to 149.
		/// </summary>
		[ImportExportColumnName("First Name 4")]
		[DisplayOrder(132)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C4-First Name")]
		[MaxLength(40)]
		string Covered_FirstName4_ { get; set; }
		/// <summary>
		/// Middle initial of individual 4 at 133, print column "C4-Middle Initial"; the C4- prefix
		/// carries the block number.
		/// </summary>
		[ImportExportColumnName("Middle Initial 4")]
		[DisplayOrder(133)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C4-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial4_ { get; set; }
		/// <summary>
		/// Last name of individual 4 at 134, capped at 40 characters, the same as its first name at
		/// 132.
		/// </summary>
		[ImportExportColumnName("Last Name 4")]
		[DisplayOrder(134)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C4-Last Name")]
		[MaxLength(40)]
		string Covered_LastName4_ { get; set; }
		/// <summary>
		/// SSN of individual 4 at 135 = 132 + 3. The form XXX-XX-XXXX fills all 11 allowed
		/// characters.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 SSN")]
		[DisplayOrder(135)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 4")]
		[MaxLength(11)]
		string Covered_SSN_TIN4_ { get; set; }
		/// <summary>
		/// Birth date of individual 4 at 136, print "C-DOB 4". Null means blank.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 Date of Birth")]
		[DisplayOrder(136)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 4")]
		DateTime? Covered_DOB4_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 4 at 137. The help text reads a blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 All 12 Months")]
		[DisplayOrder(137)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 4")]
		bool? Covered_all_12_months4_ { get; set; }
		/// <summary>
		/// January for individual 4 at 138 = 132 + 6.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 January")]
		[DisplayOrder(138)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 4")]
		bool? Jan4_ { get; set; }
		/// <summary>
		/// February for individual 4 at 139. Feb4_ is a different column from Feb1_, Feb2_ and
		/// Feb3_.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 February")]
		[DisplayOrder(139)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 4")]
		bool? Feb4_ { get; set; }
		/// <summary>
		/// March for individual 4 at 140, print column "C-Mar 4".
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 March")]
		[DisplayOrder(140)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 4")]
		bool? Mar4_ { get; set; }
		/// <summary>
		/// April for individual 4 at 141. Not linked by any attribute to the all-12 flag at 137.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 April")]
		[DisplayOrder(141)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 4")]
		bool? Apr4_ { get; set; }
		/// <summary>
		/// May for individual 4 at 142 = 132 + 10.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 May")]
		[DisplayOrder(142)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 4")]
		bool? May4_ { get; set; }
		/// <summary>
		/// June for individual 4 at 143. As a bool?, a blank cell is null.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 June")]
		[DisplayOrder(143)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 4")]
		bool? Jun4_ { get; set; }
		/// <summary>
		/// July for individual 4 at 144, print "C-Jul 4".
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 July")]
		[DisplayOrder(144)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 4")]
		bool? Jul4_ { get; set; }
		/// <summary>
		/// August for individual 4 at 145. Its header differs from its neighbours only in the month
		/// word.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 August")]
		[DisplayOrder(145)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 4")]
		bool? Aug4_ { get; set; }
		/// <summary>
		/// September for individual 4 at 146 = 132 + 14.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 September")]
		[DisplayOrder(146)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 4")]
		bool? Sep4_ { get; set; }
		/// <summary>
		/// October for individual 4 at 147, print column "C-Oct 4".
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 October")]
		[DisplayOrder(147)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 4")]
		bool? Oct4_ { get; set; }
		/// <summary>
		/// November for individual 4 at 148, one place before December.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 November")]
		[DisplayOrder(148)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 4")]
		bool? Nov4_ { get; set; }
		/// <summary>
		/// December for individual 4 at 149, ending block 4. Block 5 starts at 150 = 132 + 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 4 December")]
		[DisplayOrder(149)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 4")]
		bool? Dec4_ { get; set; }
		/// <summary>
		/// Covered individual 5, DisplayOrder 150 to 167.
		/// </summary>
		[ImportExportColumnName("First Name 5")]
		[DisplayOrder(150)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C5-First Name")]
		[MaxLength(40)]
		string Covered_FirstName5_ { get; set; }
		/// <summary>
		/// Middle initial of individual 5 at 151 = 150 + 1, limited to one character.
		/// </summary>
		[ImportExportColumnName("Middle Initial 5")]
		[DisplayOrder(151)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C5-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial5_ { get; set; }
		/// <summary>
		/// Last name of individual 5 at 152, print "C5-Last Name". It may be blank, since no
		/// Required attribute is set.
		/// </summary>
		[ImportExportColumnName("Last Name 5")]
		[DisplayOrder(152)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C5-Last Name")]
		[MaxLength(40)]
		string Covered_LastName5_ { get; set; }
		/// <summary>
		/// SSN of individual 5 at 153, print "C-TIN 5". Any character beyond XXX-XX-XXXX goes over
		/// the cap of 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 SSN")]
		[DisplayOrder(153)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 5")]
		[MaxLength(11)]
		string Covered_SSN_TIN5_ { get; set; }
		/// <summary>
		/// Birth date of individual 5 at 154. Per the help text, it is filled only when the SSN at
		/// 153 is absent.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 Date of Birth")]
		[DisplayOrder(154)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 5")]
		DateTime? Covered_DOB5_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 5 at 155 = 150 + 5.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 All 12 Months")]
		[DisplayOrder(155)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 5")]
		bool? Covered_all_12_months5_ { get; set; }
		/// <summary>
		/// January for individual 5 at 156, print "C-Jan 5".
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 January")]
		[DisplayOrder(156)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 5")]
		bool? Jan5_ { get; set; }
		/// <summary>
		/// February for individual 5 at 157. The help text reads blank (null) as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 February")]
		[DisplayOrder(157)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 5")]
		bool? Feb5_ { get; set; }
		/// <summary>
		/// March for individual 5 at 158 = 150 + 8.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 March")]
		[DisplayOrder(158)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 5")]
		bool? Mar5_ { get; set; }
		/// <summary>
		/// April for individual 5 at 159, print column "C-Apr 5".
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 April")]
		[DisplayOrder(159)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 5")]
		bool? Apr5_ { get; set; }
		/// <summary>
		/// May for individual 5 at 160. No attribute relates it to the all-12 flag at 155.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 May")]
		[DisplayOrder(160)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 5")]
		bool? May5_ { get; set; }
		/// <summary>
		/// June for individual 5 at 161. The header names individual 5 before the month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 June")]
		[DisplayOrder(161)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 5")]
		bool? Jun5_ { get; set; }
		/// <summary>
		/// July for individual 5 at 162 = 150 + 12.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 July")]
		[DisplayOrder(162)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 5")]
		bool? Jul5_ { get; set; }
		/// <summary>
		/// August for individual 5 at 163, print "C-Aug 5".
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 August")]
		[DisplayOrder(163)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 5")]
		bool? Aug5_ { get; set; }
		/// <summary>
		/// September for individual 5 at 164. Sep5_ uses the three-letter month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 September")]
		[DisplayOrder(164)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 5")]
		bool? Sep5_ { get; set; }
		/// <summary>
		/// October for individual 5 at 165 = 150 + 15.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 October")]
		[DisplayOrder(165)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 5")]
		bool? Oct5_ { get; set; }
		/// <summary>
		/// November for individual 5 at 166, print "C-Nov 5".
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 November")]
		[DisplayOrder(166)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 5")]
		bool? Nov5_ { get; set; }
		/// <summary>
		/// December for individual 5 at 167, the block's last column. Block 6 starts at 168.
		/// </summary>
		[ImportExportColumnName("Covered Individual 5 December")]
		[DisplayOrder(167)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 5")]
		bool? Dec5_ { get; set; }
		/// <summary>
		/// Covered individual 6, DisplayOrder 168 to 185.
		/// </summary>
		[ImportExportColumnName("First Name 6")]
		[DisplayOrder(168)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C6-First Name")]
		[MaxLength(40)]
		string Covered_FirstName6_ { get; set; }
		/// <summary>
		/// Middle initial of individual 6 at 169, capped at one character, print "C6-Middle
		/// Initial".
		/// </summary>
		[ImportExportColumnName("Middle Initial 6")]
		[DisplayOrder(169)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C6-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial6_ { get; set; }
		/// <summary>
		/// Last name of individual 6 at 170 = 168 + 2, capped at 40.
		/// </summary>
		[ImportExportColumnName("Last Name 6")]
		[DisplayOrder(170)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C6-Last Name")]
		[MaxLength(40)]
		string Covered_LastName6_ { get; set; }
		/// <summary>
		/// SSN of individual 6 at 171. Nine bare digits fit under the cap, though the help text
		/// asks for hyphens.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 SSN")]
		[DisplayOrder(171)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 6")]
		[MaxLength(11)]
		string Covered_SSN_TIN6_ { get; set; }
		/// <summary>
		/// Birth date of individual 6 at 172, print column "C-DOB 6". Null when blank.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 Date of Birth")]
		[DisplayOrder(172)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 6")]
		DateTime? Covered_DOB6_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 6 at 173. The help text treats blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 All 12 Months")]
		[DisplayOrder(173)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 6")]
		bool? Covered_all_12_months6_ { get; set; }
		/// <summary>
		/// January for individual 6 at 174 = 168 + 6.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 January")]
		[DisplayOrder(174)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 6")]
		bool? Jan6_ { get; set; }
		/// <summary>
		/// February for individual 6 at 175, print "C-Feb 6".
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 February")]
		[DisplayOrder(175)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 6")]
		bool? Feb6_ { get; set; }
		/// <summary>
		/// March for individual 6 at 176. Jan6_ to Dec6_ hold offsets 6 to 17 of the block.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 March")]
		[DisplayOrder(176)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 6")]
		bool? Mar6_ { get; set; }
		/// <summary>
		/// April for individual 6 at 177, print column "C-Apr 6".
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 April")]
		[DisplayOrder(177)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 6")]
		bool? Apr6_ { get; set; }
		/// <summary>
		/// May for individual 6 at 178 = 168 + 10.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 May")]
		[DisplayOrder(178)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 6")]
		bool? May6_ { get; set; }
		/// <summary>
		/// June for individual 6 at 179. Null, true or false; nothing else fits a bool?.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 June")]
		[DisplayOrder(179)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 6")]
		bool? Jun6_ { get; set; }
		/// <summary>
		/// July for individual 6 at 180, print "C-Jul 6".
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 July")]
		[DisplayOrder(180)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 6")]
		bool? Jul6_ { get; set; }
		/// <summary>
		/// August for individual 6 at 181. No attribute links it to Covered_all_12_months6_.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 August")]
		[DisplayOrder(181)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 6")]
		bool? Aug6_ { get; set; }
		/// <summary>
		/// September for individual 6 at 182 = 168 + 14.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 September")]
		[DisplayOrder(182)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 6")]
		bool? Sep6_ { get; set; }
		/// <summary>
		/// October for individual 6 at 183, print "C-Oct 6".
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 October")]
		[DisplayOrder(183)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 6")]
		bool? Oct6_ { get; set; }
		/// <summary>
		/// November for individual 6 at 184, one place before December.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 November")]
		[DisplayOrder(184)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 6")]
		bool? Nov6_ { get; set; }
		/// <summary>
		/// December for individual 6 at 185, ending block 6. Block 7 starts at 186 = 168 + 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 6 December")]
		[DisplayOrder(185)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 6")]
		bool? Dec6_ { get; set; }
		/// <summary>
		/// Covered individual 7, DisplayOrder 186 to 203.
		/// </summary>
		[ImportExportColumnName("First Name 7")]
		[DisplayOrder(186)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C7-First Name")]
		[MaxLength(40)]
		string Covered_FirstName7_ { get; set; }
		/// <summary>
		/// Middle initial of individual 7 at 187 = 186 + 1, capped at one character.
		/// </summary>
		[ImportExportColumnName("Middle Initial 7")]
		[DisplayOrder(187)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C7-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial7_ { get; set; }
		/// <summary>
		/// Last name of individual 7 at 188, print "C7-Last Name", capped at 40.
		/// </summary>
		[ImportExportColumnName("Last Name 7")]
		[DisplayOrder(188)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C7-Last Name")]
		[MaxLength(40)]
		string Covered_LastName7_ { get; set; }
		/// <summary>
		/// SSN of individual 7 at 189. Print column "C-TIN 7" puts the block number at the end,
		/// unlike the name columns.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 SSN")]
		[DisplayOrder(189)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 7")]
		[MaxLength(11)]
		string Covered_SSN_TIN7_ { get; set; }
		/// <summary>
		/// Birth date of individual 7 at 190. DateTime? holds null for a blank cell.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 Date of Birth")]
		[DisplayOrder(190)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 7")]
		DateTime? Covered_DOB7_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 7 at 191 = 186 + 5, print "C-All12 7".
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 All 12 Months")]
		[DisplayOrder(191)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 7")]
		bool? Covered_all_12_months7_ { get; set; }
		/// <summary>
		/// January for individual 7 at 192. The help text reads blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 January")]
		[DisplayOrder(192)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 7")]
		bool? Jan7_ { get; set; }
		/// <summary>
		/// February for individual 7 at 193 = 186 + 7.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 February")]
		[DisplayOrder(193)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 7")]
		bool? Feb7_ { get; set; }
		/// <summary>
		/// March for individual 7 at 194, print "C-Mar 7".
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 March")]
		[DisplayOrder(194)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 7")]
		bool? Mar7_ { get; set; }
		/// <summary>
		/// April for individual 7 at 195. Its header names individual 7 before the month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 April")]
		[DisplayOrder(195)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 7")]
		bool? Apr7_ { get; set; }
		/// <summary>
		/// May for individual 7 at 196 = 186 + 10.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 May")]
		[DisplayOrder(196)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 7")]
		bool? May7_ { get; set; }
		/// <summary>
		/// June for individual 7 at 197, print column "C-Jun 7".
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 June")]
		[DisplayOrder(197)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 7")]
		bool? Jun7_ { get; set; }
		/// <summary>
		/// July for individual 7 at 198. No attribute links it to the all-12 flag at 191.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 July")]
		[DisplayOrder(198)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 7")]
		bool? Jul7_ { get; set; }
		/// <summary>
		/// August for individual 7 at 199 = 186 + 13.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 August")]
		[DisplayOrder(199)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 7")]
		bool? Aug7_ { get; set; }
		/// <summary>
		/// September for individual 7 at 200, print "C-Sep 7".
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 September")]
		[DisplayOrder(200)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 7")]
		bool? Sep7_ { get; set; }
		/// <summary>
		/// October for individual 7 at 201. A bool? carries no MaxLength.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 October")]
		[DisplayOrder(201)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 7")]
		bool? Oct7_ { get; set; }
		/// <summary>
		/// November for individual 7 at 202 = 186 + 16.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 November")]
		[DisplayOrder(202)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 7")]
		bool? Nov7_ { get; set; }
		/// <summary>
		/// December for individual 7 at 203, the block's last column. Block 8 starts at 204.
		/// </summary>
		[ImportExportColumnName("Covered Individual 7 December")]
		[DisplayOrder(203)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 7")]
		bool? Dec7_ { get; set; }
		/// <summary>
		/// Covered individual 8, DisplayOrder 204 to 221.
		/// </summary>
		[ImportExportColumnName("First Name 8")]
		[DisplayOrder(204)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C8-First Name")]
		[MaxLength(40)]
		string Covered_FirstName8_ { get; set; }
		/// <summary>
		/// Middle initial of individual 8 at 205, print "C8-Middle Initial", limited to one
		/// character.
		/// </summary>
		[ImportExportColumnName("Middle Initial 8")]
		[DisplayOrder(205)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C8-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial8_ { get; set; }
		/// <summary>
		/// Last name of individual 8 at 206 = 204 + 2, capped at 40.
		/// </summary>
		[ImportExportColumnName("Last Name 8")]
		[DisplayOrder(206)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C8-Last Name")]
		[MaxLength(40)]
		string Covered_LastName8_ { get; set; }
		/// <summary>
		/// SSN of individual 8 at 207. The form XXX-XX-XXXX uses the full 11-character cap.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 SSN")]
		[DisplayOrder(207)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 8")]
		[MaxLength(11)]
		string Covered_SSN_TIN8_ { get; set; }
		/// <summary>
		/// Birth date of individual 8 at 208, print "C-DOB 8". The help text asks for it only
		/// without an SSN.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 Date of Birth")]
		[DisplayOrder(208)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 8")]
		DateTime? Covered_DOB8_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 8 at 209. Blank is null, read as FALSE by the help text.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 All 12 Months")]
		[DisplayOrder(209)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 8")]
		bool? Covered_all_12_months8_ { get; set; }
		/// <summary>
		/// January for individual 8 at 210 = 204 + 6.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 January")]
		[DisplayOrder(210)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 8")]
		bool? Jan8_ { get; set; }
		/// <summary>
		/// February for individual 8 at 211, print "C-Feb 8".
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 February")]
		[DisplayOrder(211)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 8")]
		bool? Feb8_ { get; set; }
		/// <summary>
		/// March for individual 8 at 212. Mar8_ is a separate column from the other blocks' March
		/// flags.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 March")]
		[DisplayOrder(212)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 8")]
		bool? Mar8_ { get; set; }
		/// <summary>
		/// April for individual 8 at 213 = 204 + 9.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 April")]
		[DisplayOrder(213)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 8")]
		bool? Apr8_ { get; set; }
		/// <summary>
		/// May for individual 8 at 214, print column "C-May 8".
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 May")]
		[DisplayOrder(214)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 8")]
		bool? May8_ { get; set; }
		/// <summary>
		/// June for individual 8 at 215. Not tied by any attribute to the all-12 flag at 209.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 June")]
		[DisplayOrder(215)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 8")]
		bool? Jun8_ { get; set; }
		/// <summary>
		/// July for individual 8 at 216 = 204 + 12.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 July")]
		[DisplayOrder(216)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 8")]
		bool? Jul8_ { get; set; }
		/// <summary>
		/// August for individual 8 at 217, print "C-Aug 8".
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 August")]
		[DisplayOrder(217)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 8")]
		bool? Aug8_ { get; set; }
		/// <summary>
		/// September for individual 8 at 218. Null, true or false are its only values.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 September")]
		[DisplayOrder(218)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 8")]
		bool? Sep8_ { get; set; }
		/// <summary>
		/// October for individual 8 at 219 = 204 + 15.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 October")]
		[DisplayOrder(219)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 8")]
		bool? Oct8_ { get; set; }
		/// <summary>
		/// November for individual 8 at 220, print "C-Nov 8".
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 November")]
		[DisplayOrder(220)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 8")]
		bool? Nov8_ { get; set; }
		/// <summary>
		/// December for individual 8 at 221, ending block 8. Block 9 starts at 222 = 204 + 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 8 December")]
		[DisplayOrder(221)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 8")]
		bool? Dec8_ { get; set; }
		/// <summary>
		/// Covered individual 9, DisplayOrder 222 to 239. Its middle-initial header has two spaces
		/// before the 9.
		/// </summary>
		[ImportExportColumnName("First Name 9")]
		[DisplayOrder(222)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C9-First Name")]
		[MaxLength(40)]
		string Covered_FirstName9_ { get; set; }
		/// <summary>
		/// Middle initial of individual 9 at 223 = 222 + 1, capped at one character.
		/// </summary>
		[ImportExportColumnName("Middle Initial  9")]
		[DisplayOrder(223)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C9-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial9_ { get; set; }
		/// <summary>
		/// Last name of individual 9 at 224, print "C9-Last Name". Its help text omits the
		/// self-insured condition.
		/// </summary>
		[ImportExportColumnName("Last Name 9")]
		[DisplayOrder(224)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C9-Last Name")]
		[MaxLength(40)]
		string Covered_LastName9_ { get; set; }
		/// <summary>
		/// SSN of individual 9 at 225, print column "C-TIN 9", capped at 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 SSN")]
		[DisplayOrder(225)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 9")]
		[MaxLength(11)]
		string Covered_SSN_TIN9_ { get; set; }
		/// <summary>
		/// Birth date of individual 9 at 226 = 222 + 4. Null when blank.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 Date of Birth")]
		[DisplayOrder(226)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 9")]
		DateTime? Covered_DOB9_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 9 at 227, print "C-All12 9".
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 All 12 Months")]
		[DisplayOrder(227)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 9")]
		bool? Covered_all_12_months9_ { get; set; }
		/// <summary>
		/// January for individual 9 at 228. The help text reads blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 January")]
		[DisplayOrder(228)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 9")]
		bool? Jan9_ { get; set; }
		/// <summary>
		/// February for individual 9 at 229 = 222 + 7.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 February")]
		[DisplayOrder(229)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 9")]
		bool? Feb9_ { get; set; }
		/// <summary>
		/// March for individual 9 at 230, print "C-Mar 9".
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 March")]
		[DisplayOrder(230)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 9")]
		bool? Mar9_ { get; set; }
		/// <summary>
		/// April for individual 9 at 231. Its header names individual 9 before the month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 April")]
		[DisplayOrder(231)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 9")]
		bool? Apr9_ { get; set; }
		/// <summary>
		/// May for individual 9 at 232 = 222 + 10.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 May")]
		[DisplayOrder(232)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 9")]
		bool? May9_ { get; set; }
		/// <summary>
		/// June for individual 9 at 233, print column "C-Jun 9".
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 June")]
		[DisplayOrder(233)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 9")]
		bool? Jun9_ { get; set; }
		/// <summary>
		/// July for individual 9 at 234. No attribute links it to the all-12 flag at 227.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 July")]
		[DisplayOrder(234)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 9")]
		bool? Jul9_ { get; set; }
		/// <summary>
		/// August for individual 9 at 235 = 222 + 13.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 August")]
		[DisplayOrder(235)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 9")]
		bool? Aug9_ { get; set; }
		/// <summary>
		/// September for individual 9 at 236, print "C-Sep 9".
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 September")]
		[DisplayOrder(236)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 9")]
		bool? Sep9_ { get; set; }
		/// <summary>
		/// October for individual 9 at 237. A bool? takes no length cap.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 October")]
		[DisplayOrder(237)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 9")]
		bool? Oct9_ { get; set; }
		/// <summary>
		/// November for individual 9 at 238 = 222 + 16.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 November")]
		[DisplayOrder(238)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 9")]
		bool? Nov9_ { get; set; }
		/// <summary>
		/// December for individual 9 at 239, the block's last column. Block 10 starts at 240.
		/// </summary>
		[ImportExportColumnName("Covered Individual 9 December")]
		[DisplayOrder(239)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 9")]
		bool? Dec9_ { get; set; }
		/// <summary>
		/// Covered individual 10, starting at DisplayOrder 240.
		/// </summary>
		[ImportExportColumnName("First Name 10")]
		[DisplayOrder(240)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C10-First Name")]
		[MaxLength(40)]
		string Covered_FirstName10_ { get; set; }
		/// <summary>
		/// Middle initial of individual 10 at 241 = 240 + 1, print "C10-Middle Initial".
		/// </summary>
		[ImportExportColumnName("Middle Initial 10")]
		[DisplayOrder(241)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C10-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial10_ { get; set; }
		/// <summary>
		/// SSN of individual 10 at 243 = 240 + 3, the same offset as the SSN in other blocks. Print
		/// "C-TIN 10", capped at 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 SSN")]
		[DisplayOrder(243)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 10")]
		[MaxLength(11)]
		string Covered_SSN_TIN10_ { get; set; }
		/// <summary>
		/// Birth date of individual 10 at 244, print "C-DOB 10". Null when blank.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 Date of Birth")]
		[DisplayOrder(244)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 10")]
		DateTime? Covered_DOB10_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 10 at 245 = 240 + 5.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 All 12 Months")]
		[DisplayOrder(245)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 10")]
		bool? Covered_all_12_months10_ { get; set; }
		/// <summary>
		/// January for individual 10 at 246. Jan10_ is a separate column from Jan1_, which belongs
		/// to individual 1.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 January")]
		[DisplayOrder(246)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 10")]
		bool? Jan10_ { get; set; }
		/// <summary>
		/// February for individual 10 at 247, print "C-Feb 10".
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 February")]
		[DisplayOrder(247)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 10")]
		bool? Feb10_ { get; set; }
		/// <summary>
		/// March for individual 10 at 248 = 240 + 8.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 March")]
		[DisplayOrder(248)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 10")]
		bool? Mar10_ { get; set; }
		/// <summary>
		/// April for individual 10 at 249. The help text reads blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 April")]
		[DisplayOrder(249)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 10")]
		bool? Apr10_ { get; set; }
		/// <summary>
		/// May for individual 10 at 250, print column "C-May 10".
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 May")]
		[DisplayOrder(250)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 10")]
		bool? May10_ { get; set; }
		/// <summary>
		/// June for individual 10 at 251 = 240 + 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 June")]
		[DisplayOrder(251)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 10")]
		bool? Jun10_ { get; set; }
		/// <summary>
		/// July for individual 10 at 252. No attribute links it to the all-12 flag at 245.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 July")]
		[DisplayOrder(252)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 10")]
		bool? Jul10_ { get; set; }
		/// <summary>
		/// August for individual 10 at 253, print "C-Aug 10".
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 August")]
		[DisplayOrder(253)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 10")]
		bool? Aug10_ { get; set; }
		/// <summary>
		/// September for individual 10 at 254 = 240 + 14.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 September")]
		[DisplayOrder(254)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 10")]
		bool? Sep10_ { get; set; }
		/// <summary>
		/// October for individual 10 at 255. Null, true or false are its only values.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 October")]
		[DisplayOrder(255)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 10")]
		bool? Oct10_ { get; set; }
		/// <summary>
		/// November for individual 10 at 256, print "C-Nov 10".
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 November")]
		[DisplayOrder(256)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 10")]
		bool? Nov10_ { get; set; }
		/// <summary>
		/// December for individual 10 at 257, ending block 10. Block 11 starts at 258 = 240 + 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 10 December")]
		[DisplayOrder(257)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 10")]
		bool? Dec10_ { get; set; }
		/// <summary>
		/// Covered individual 11, DisplayOrder 258 to 275.
		/// </summary>
		[ImportExportColumnName("First Name 11")]
		[DisplayOrder(258)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C11-First Name")]
		[MaxLength(40)]
		string Covered_FirstName11_ { get; set; }
		/// <summary>
		/// Middle initial of individual 11 at 259, limited to one character.
		/// </summary>
		[ImportExportColumnName("Middle Initial 11")]
		[DisplayOrder(259)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C11-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial11_ { get; set; }
		/// <summary>
		/// Last name of individual 11 at 260 = 258 + 2, print "C11-Last Name".
		/// </summary>
		[ImportExportColumnName("Last Name 11")]
		[DisplayOrder(260)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C11-Last Name")]
		[MaxLength(40)]
		string Covered_LastName11_ { get; set; }
		/// <summary>
		/// SSN of individual 11 at 261, print "C-TIN 11". The help text asks for hyphens in
		/// XXX-XX-XXXX form.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 SSN")]
		[DisplayOrder(261)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 11")]
		[MaxLength(11)]
		string Covered_SSN_TIN11_ { get; set; }
		/// <summary>
		/// Birth date of individual 11 at 262. The help text asks for it only when no SSN is given.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 Date of Birth")]
		[DisplayOrder(262)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 11")]
		DateTime? Covered_DOB11_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 11 at 263 = 258 + 5.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 All 12 Months")]
		[DisplayOrder(263)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 11")]
		bool? Covered_all_12_months11_ { get; set; }
		/// <summary>
		/// January for individual 11 at 264, print "C-Jan 11".
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 January")]
		[DisplayOrder(264)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 11")]
		bool? Jan11_ { get; set; }
		/// <summary>
		/// February for individual 11 at 265. Blank is null and reads as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 February")]
		[DisplayOrder(265)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 11")]
		bool? Feb11_ { get; set; }
		/// <summary>
		/// March for individual 11 at 266 = 258 + 8.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 March")]
		[DisplayOrder(266)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 11")]
		bool? Mar11_ { get; set; }
		/// <summary>
		/// April for individual 11 at 267, print column "C-Apr 11".
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 April")]
		[DisplayOrder(267)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 11")]
		bool? Apr11_ { get; set; }
		/// <summary>
		/// May for individual 11 at 268. Its header names individual 11 before the month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 May")]
		[DisplayOrder(268)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 11")]
		bool? May11_ { get; set; }
		/// <summary>
		/// June for individual 11 at 269 = 258 + 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 June")]
		[DisplayOrder(269)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 11")]
		bool? Jun11_ { get; set; }
		/// <summary>
		/// July for individual 11 at 270, print "C-Jul 11".
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 July")]
		[DisplayOrder(270)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 11")]
		bool? Jul11_ { get; set; }
		/// <summary>
		/// August for individual 11 at 271. No attribute links it to the all-12 flag at 263.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 August")]
		[DisplayOrder(271)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 11")]
		bool? Aug11_ { get; set; }
		/// <summary>
		/// September for individual 11 at 272 = 258 + 14.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 September")]
		[DisplayOrder(272)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 11")]
		bool? Sep11_ { get; set; }
		/// <summary>
		/// October for individual 11 at 273, print "C-Oct 11".
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 October")]
		[DisplayOrder(273)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 11")]
		bool? Oct11_ { get; set; }
		/// <summary>
		/// November for individual 11 at 274, one place before December.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 November")]
		[DisplayOrder(274)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 11")]
		bool? Nov11_ { get; set; }
		/// <summary>
		/// December for individual 11 at 275, the block's last column. Block 12 starts at 276.
		/// </summary>
		[ImportExportColumnName("Covered Individual 11 December")]
		[DisplayOrder(275)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 11")]
		bool? Dec11_ { get; set; }
		/// <summary>
		/// Covered individual 12, DisplayOrder 276 to 293.
		/// </summary>
		[ImportExportColumnName("First Name 12")]
		[DisplayOrder(276)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C12-First Name")]
		[MaxLength(40)]
		string Covered_FirstName12_ { get; set; }
		/// <summary>
		/// Middle initial of individual 12 at 277 = 276 + 1, print "C12-Middle Initial".
		/// </summary>
		[ImportExportColumnName("Middle Initial 12")]
		[DisplayOrder(277)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C12-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial12_ { get; set; }
		/// <summary>
		/// Last name of individual 12 at 278, capped at 40 and optional.
		/// </summary>
		[ImportExportColumnName("Last Name 12")]
		[DisplayOrder(278)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C12-Last Name")]
		[MaxLength(40)]
		string Covered_LastName12_ { get; set; }
		/// <summary>
		/// SSN of individual 12 at 279. XXX-XX-XXXX fills the 11-character cap exactly.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 SSN")]
		[DisplayOrder(279)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 12")]
		[MaxLength(11)]
		string Covered_SSN_TIN12_ { get; set; }
		/// <summary>
		/// Birth date of individual 12 at 280 = 276 + 4, print "C-DOB 12".
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 Date of Birth")]
		[DisplayOrder(280)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 12")]
		DateTime? Covered_DOB12_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 12 at 281. The help text reads a blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 All 12 Months")]
		[DisplayOrder(281)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 12")]
		bool? Covered_all_12_months12_ { get; set; }
		/// <summary>
		/// January for individual 12 at 282, print "C-Jan 12". Here the trailing 12 is the block
		/// number, not December.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 January")]
		[DisplayOrder(282)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 12")]
		bool? Jan12_ { get; set; }
		/// <summary>
		/// February for individual 12 at 283 = 276 + 7.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 February")]
		[DisplayOrder(283)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 12")]
		bool? Feb12_ { get; set; }
		/// <summary>
		/// March for individual 12 at 284, print "C-Mar 12".
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 March")]
		[DisplayOrder(284)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 12")]
		bool? Mar12_ { get; set; }
		/// <summary>
		/// April for individual 12 at 285. Null stands for a blank cell.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 April")]
		[DisplayOrder(285)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 12")]
		bool? Apr12_ { get; set; }
		/// <summary>
		/// May for individual 12 at 286 = 276 + 10.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 May")]
		[DisplayOrder(286)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 12")]
		bool? May12_ { get; set; }
		/// <summary>
		/// June for individual 12 at 287, print column "C-Jun 12".
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 June")]
		[DisplayOrder(287)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 12")]
		bool? Jun12_ { get; set; }
		/// <summary>
		/// July for individual 12 at 288. No attribute links it to the all-12 flag at 281.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 July")]
		[DisplayOrder(288)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 12")]
		bool? Jul12_ { get; set; }
		/// <summary>
		/// August for individual 12 at 289 = 276 + 13.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 August")]
		[DisplayOrder(289)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 12")]
		bool? Aug12_ { get; set; }
		/// <summary>
		/// September for individual 12 at 290, print "C-Sep 12".
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 September")]
		[DisplayOrder(290)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 12")]
		bool? Sep12_ { get; set; }
		/// <summary>
		/// October for individual 12 at 291. A bool? carries no MaxLength.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 October")]
		[DisplayOrder(291)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 12")]
		bool? Oct12_ { get; set; }
		/// <summary>
		/// November for individual 12 at 292 = 276 + 16.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 November")]
		[DisplayOrder(292)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 12")]
		bool? Nov12_ { get; set; }
		/// <summary>
		/// December for individual 12 at 293, ending block 12. Block 13 starts at 294 = 276 + 18.
		/// </summary>
		[ImportExportColumnName("Covered Individual 12 December")]
		[DisplayOrder(293)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 12")]
		bool? Dec12_ { get; set; }
		/// <summary>
		/// Covered individual 13, DisplayOrder 294 to 311, the last block. A 14th block would start
		/// at 312, which Void now holds.
		/// </summary>
		[ImportExportColumnName("First Name 13")]
		[DisplayOrder(294)]
		[PrintOrder(0)]
		[ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank.")]
		[SbaPrintColumnName("C13-First Name")]
		[MaxLength(40)]
		string Covered_FirstName13_ { get; set; }
		/// <summary>
		/// Middle initial of individual 13 at 295, capped at one character.
		/// </summary>
		[ImportExportColumnName("Middle Initial 13")]
		[DisplayOrder(295)]
		[PrintOrder(0)]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C13-Middle Initial")]
		[MaxLength(1)]
		string Covered_MiddleInitial13_ { get; set; }
		/// <summary>
		/// Last name of individual 13 at 296 = 294 + 2, print "C13-Last Name".
		/// </summary>
		[ImportExportColumnName("Last Name 13")]
		[DisplayOrder(296)]
		[PrintOrder(0)]
		[ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')")]
		[SbaPrintColumnName("C13-Last Name")]
		[MaxLength(40)]
		string Covered_LastName13_ { get; set; }
		/// <summary>
		/// SSN of individual 13 at 297, print "C-TIN 13", capped at 11.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 SSN")]
		[DisplayOrder(297)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX.")]
		[SbaPrintColumnName("C-TIN 13")]
		[MaxLength(11)]
		string Covered_SSN_TIN13_ { get; set; }
		/// <summary>
		/// Birth date of individual 13 at 298. As a DateTime?, a blank cell is null.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 Date of Birth")]
		[DisplayOrder(298)]
		[PrintOrder(0)]
		[ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY.")]
		[SbaPrintColumnName("C-DOB 13")]
		DateTime? Covered_DOB13_ { get; set; }
		/// <summary>
		/// All-12 flag of individual 13 at 299 = 294 + 5, print "C-All12 13".
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 All 12 Months")]
		[DisplayOrder(299)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 13")]
		bool? Covered_all_12_months13_ { get; set; }
		/// <summary>
		/// January for individual 13 at 300. The help text reads blank as FALSE.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 January")]
		[DisplayOrder(300)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 13")]
		bool? Jan13_ { get; set; }
		/// <summary>
		/// February for individual 13 at 301 = 294 + 7.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 February")]
		[DisplayOrder(301)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 13")]
		bool? Feb13_ { get; set; }
		/// <summary>
		/// March for individual 13 at 302, print "C-Mar 13".
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 March")]
		[DisplayOrder(302)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 13")]
		bool? Mar13_ { get; set; }
		/// <summary>
		/// April for individual 13 at 303. Its header names individual 13 before the month.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 April")]
		[DisplayOrder(303)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 13")]
		bool? Apr13_ { get; set; }
		/// <summary>
		/// May for individual 13 at 304 = 294 + 10.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 May")]
		[DisplayOrder(304)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 13")]
		bool? May13_ { get; set; }
		/// <summary>
		/// June for individual 13 at 305, print column "C-Jun 13".
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 June")]
		[DisplayOrder(305)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 13")]
		bool? Jun13_ { get; set; }
		/// <summary>
		/// July for individual 13 at 306. No attribute links it to the all-12 flag at 299.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 July")]
		[DisplayOrder(306)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 13")]
		bool? Jul13_ { get; set; }
		/// <summary>
		/// August for individual 13 at 307 = 294 + 13.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 August")]
		[DisplayOrder(307)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 13")]
		bool? Aug13_ { get; set; }
		/// <summary>
		/// September for individual 13 at 308, print "C-Sep 13".
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 September")]
		[DisplayOrder(308)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 13")]
		bool? Sep13_ { get; set; }
		/// <summary>
		/// October for individual 13 at 309. Null, true or false are its only values.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 October")]
		[DisplayOrder(309)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 13")]
		bool? Oct13_ { get; set; }
		/// <summary>
		/// November for individual 13 at 310 = 294 + 16.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 November")]
		[DisplayOrder(310)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 13")]
		bool? Nov13_ { get; set; }
		/// <summary>
		/// December for individual 13 at 311 = 294 + 17, the last covered-individual column. Void
		/// follows at 312.
		/// </summary>
		[ImportExportColumnName("Covered Individual 13 December")]
		[DisplayOrder(311)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 13")]
		bool? Dec13_ { get; set; }
		/// <summary>
		/// As a bool?, null means blank. The help text is empty, so nothing here says how blank is
		/// read.
		/// </summary>
		[ImportExportColumnName("Void")]
		[DisplayOrder(312)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[SbaPrintColumnName("Void CB")]
		bool? Void_ { get; set; }
		/// <summary>
		/// TRUE marks a correction of a form filed earlier for the same person. Blank is read as
		/// FALSE, per the help text.
		/// </summary>
		[ImportExportColumnName("Corrected")]
		[DisplayOrder(313)]
		[PrintOrder(0)]
		[ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1095-C form for this stayer. Blank=FALSE")]
		[SbaPrintColumnName("Corrected CB")]
		bool? Corrected_ { get; set; }
		/// <summary>
		/// Get-only in this interface, so no setter is exposed and the implementing type supplies
		/// the value. Because it is Required, an empty result fails validation. If the value joins
		/// city, state, country and ZIP, their caps sum to 22 + 17 + 2 + 16 = 57, which leaves 3
		/// characters for anything placed between them.
		/// </summary>
		[ImportExportColumnName("Ale City State Country Zip")]
		[DisplayOrder(314)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string ALE_city_state_country_zip_ { get; }
		/// <summary>
		/// Get-only and Required, with a cap of 60. If the value joins the employee's first, middle
		/// and last names, their caps sum to 20 + 20 + 20 = 60, which leaves no room for spaces
		/// when all three are full.
		/// </summary>
		[ImportExportColumnName("Employee First Middle Last")]
		[DisplayOrder(315)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string Employee_First_Middle_Last_ { get; }
		/// <summary>
		/// Get-only and Required, with a cap of 500. The employee's two street lines, city, state,
		/// ZIP and country caps sum to 70 + 250 + 22 + 17 + 16 + 2 = 377, which fits under 500.
		/// </summary>
		[ImportExportColumnName("Employee Combined Address")]
		[DisplayOrder(316)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(500)]
		string Employee_combined_address_ { get; }
		/// <summary>
		/// Get-only and Required, with a cap of 500. The employer's address parts have the same
		/// caps as the employee's, summing to 377.
		/// </summary>
		[ImportExportColumnName("Employer Combined Address")]
		[DisplayOrder(317)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(500)]
		string Employer_combined_address_ { get; }
		/// <summary>
		/// Get-only and Required, with a cap of 60. The employee's city, state, country and ZIP
		/// caps sum to 22 + 17 + 2 + 16 = 57, the same as the employer's.
		/// </summary>
		[ImportExportColumnName("Employee City State Country Zip")]
		[DisplayOrder(318)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string Employee_city_state_country_zip_ { get; }
	}
}
