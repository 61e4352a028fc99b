/*
 * Declares the data contract for one 1095-C record as a flat set of properties. The properties
 * cover the employer, the employee, the monthly runs of offer codes, contributions, safe-harbor
 * codes and ZIP codes, thirteen fixed covered-individual blocks, the void and corrected flags, and
 * five read-only combined text values, plus one method that returns a list of strings. None of the
 * members holds logic, so every rule sits in attributes: display position, import/export header,
 * example text, print column name, maximum length, Required, ForceUppercase, DefaultValue and the
 * IPayer or IRecipient key. Any behavior tied to those rules comes from code that reads the
 * attributes, so changing an attribute argument can change that behavior with no code change here.
 * DisplayOrder runs from 0 to 318 with no gap and no repeat, and that fixes the sequence of every
 * member.
 */
using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The interface is tagged as a data interface with a form type of 1095-C, the same
    /// import/export title, a form year and its own DisplayOrder of 29. Extending IId means every
    /// implementer also takes on that interface's members. In C#, attributes on interface members
    /// are not returned when you reflect over the implementing class's own properties. So a lookup
    /// of DisplayOrder, MaxLength, Required or the others must go to the PropertyInfo of I_1095_C,
    /// not to the class.
    /// </summary>
    [DataInterface, FormYear(2022), FormType("1095-C"), ImportExportTitle("1095-C"), DisplayOrder(29)]
    public interface I_1095_C : IId
    //Information that needs to be displayed to the user, and put into the model.
    {
        #region Abstract Imports
        /// <summary>
        /// This member takes display slot 0. IPayer("TinNumber") gives it the payer key TinNumber,
        /// and the employee SSN at slot 10 uses the same key string under IRecipient, so the
        /// attribute type, not the key, tells payer from recipient. The XX-XXXXXXX pattern from the
        /// example text is 10 characters (9 digits plus one hyphen), well within MaxLength(15).
        /// Required is set.
        /// </summary>
        [DisplayOrder(0), PrintOrder(0), IPayer("TinNumber"), ImportExportColumnName("8 Employer identification number (EIN)"), ImportExportExampleData("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX."), SbaPrintColumnName("P-TIN"), MaxLength(15), Required]
        string Employer_EIN_ { get; set; }

        /// <summary>
        /// The payer key is Name. The member is Required with a declared maximum of 110 characters.
        /// The example text is guidance shown alongside the import/export column and carries no
        /// limit of its own, so only MaxLength sets the declared length.
        /// </summary>
        [DisplayOrder(1), PrintOrder(0), IPayer("Name"), ImportExportColumnName("7 Name of employer"), ImportExportExampleData("Employer's Name must contain between 1 and 40 characters."), SbaPrintColumnName("P-Name 1"), MaxLength(110), Required]
        string ALE_Name { get; set; }

        /// <summary>
        /// The payer key here is StreetAddress, with no digit, while the employee's first address
        /// member uses StreetAddress1. Key strings are literals, so any lookup must use each one
        /// exactly as written. The member is Required with a declared maximum of 70.
        /// </summary>
        [DisplayOrder(2), PrintOrder(0), IPayer("StreetAddress"), ImportExportColumnName("9 Street address 1"), ImportExportExampleData("Employer's Address 1 must contain between 1 and 40 characters."), SbaPrintColumnName("P-Addr Line 1"), MaxLength(70), Required]
        string ALE_Street_Addresses { get; set; }

        /// <summary>
        /// This is the optional second address member for the employer: it has no Required
        /// attribute and a declared maximum of 250. Its payer key StreetAddress2 is the same string
        /// the employee's second address member uses under IRecipient.
        /// </summary>
        [DisplayOrder(3), PrintOrder(0), IPayer("StreetAddress2"), ImportExportColumnName("9 Street address 2"), ImportExportExampleData("Employer's Address 2 may  contain between 1 and 40 characters."), SbaPrintColumnName("P-Addr Line 2"), MaxLength(250)]
        string Employers_address_2 { get; set; }

        /// <summary>
        /// The member is Required with a declared maximum of 22, the same limit as the employee
        /// city at slot 17. The ban on punctuation appears only in the example text, and no
        /// attribute here expresses it.
        /// </summary>
        [DisplayOrder(4), PrintOrder(0), IPayer("City"), ImportExportColumnName("11 City or town"), ImportExportExampleData("Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc."), SbaPrintColumnName("P-City"), MaxLength(22), Required]
        string ALE_City_Town_ { get; set; }

        /// <summary>
        /// The member carries ForceUppercase, Required and a declared maximum of 17. The example
        /// text asks for a 2-letter code, so a valid entry such as NY uses 2 of the 17 characters
        /// allowed.
        /// </summary>
        [DisplayOrder(5), PrintOrder(0), IPayer("State"), ImportExportColumnName("12 State or province"), ImportExportExampleData("Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes."), SbaPrintColumnName("P-State"), MaxLength(17), ForceUppercase, Required]
        string ALE_State_province_ { get; set; }

        /// <summary>
        /// DefaultValue("US") is exactly two characters and fits MaxLength(2), so the declared
        /// default never exceeds the declared limit. The member is Required. It has no
        /// ForceUppercase attribute, while the employee country at slot 19 has one.
        /// </summary>
        [DisplayOrder(6), PrintOrder(0), IPayer("Country"), ImportExportColumnName("13 Country"), ImportExportExampleData("Employer's Country code must be US. Please enter US in the field below."), SbaPrintColumnName("P-Country"), MaxLength(2), DefaultValue("US"), Required]
        string ALE_Country_ { get; set; }

        /// <summary>
        /// A 9-digit ZIP with the hyphen the example text allows, such as 12345-6789, takes 10
        /// characters, within the declared maximum of 16. The member is Required, and
        /// IPayer("PostalCode") is its payer key.
        /// </summary>
        [DisplayOrder(7), PrintOrder(0), IPayer("PostalCode"), ImportExportColumnName("13 ZIP or foreign postal code"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("P-Zip"), MaxLength(16), Required]
        string ALE_ZIP_Foreign_ { get; set; }

        /// <summary>
        /// Ten digits written with hyphens in a 3-3-4 grouping take 12 characters, under
        /// MaxLength(30). The example text says hyphens are added after import, but no attribute
        /// here performs or describes that step. The member is Required.
        /// </summary>
        [DisplayOrder(8), PrintOrder(0), IPayer("PhoneNumber"), ImportExportColumnName("10 Contact telephone number"), ImportExportExampleData("Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import."), SbaPrintColumnName("P-Phone"), MaxLength(30), Required]
        string Employer_Tel_number_ { get; set; }

        /// <summary>
        /// The payer email is optional, has no SbaPrintColumnName attribute and has a declared
        /// maximum of 250. It is the last member tagged IPayer; the recipient members follow from
        /// slot 10.
        /// </summary>
        [DisplayOrder(9), PrintOrder(0), IPayer("Email"), ImportExportColumnName("Email"), ImportExportExampleData("If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol."), MaxLength(250)]
        string Payer_email_ { get; set; }

        /// <summary>
        /// This is the first recipient member. IRecipient("TinNumber") mirrors the payer EIN key.
        /// The XXX-XX-XXXX pattern is 11 characters (9 digits plus 2 hyphens), inside the declared
        /// 15. The member is Required.
        /// </summary>
        [DisplayOrder(10), PrintOrder(0), IRecipient("TinNumber"), ImportExportColumnName("2 Employee’s social security number (SSN)"), ImportExportExampleData("Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX."), SbaPrintColumnName("R-TIN"), MaxLength(15), Required]
        string Employee_SSN_ { get; set; }

        /// <summary>
        /// The first name is not Required, while the last name is, because the last-name example
        /// text allows a one-name entry with this member left blank. The declared maximum is 40.
        /// </summary>
        [DisplayOrder(11), PrintOrder(0), IRecipient("FirstName"), ImportExportColumnName("1 Employee's first name"), ImportExportExampleData("Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data."), SbaPrintColumnName("R-First Name"), MaxLength(40)]
        string Employee_First_name_ { get; set; }

        /// <summary>
        /// The declared maximum is 20 characters, while every covered-individual middle initial
        /// further down uses MaxLength(1).
        /// </summary>
        [DisplayOrder(12), PrintOrder(0), IRecipient("MiddleName"), ImportExportColumnName("1 Employee's  middle initial"), ImportExportExampleData("Employee's Middle Initial must contain 1 alpha character."), SbaPrintColumnName("R-Middle Initial"), MaxLength(20)]
        string Employee_Middle_name_ { get; set; }

        /// <summary>
        /// This is the only Required part of the employee's name, with recipient key LastName and a
        /// declared maximum of 40.
        /// </summary>
        [DisplayOrder(13), PrintOrder(0), IRecipient("LastName"), ImportExportColumnName("1 Employee's last name"), ImportExportExampleData("Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank."), SbaPrintColumnName("R-Last Name"), MaxLength(40), Required]
        string Employee_Last_name_ { get; set; }

        /// <summary>
        /// The suffix is optional, has no print column name attribute and has a declared maximum of
        /// 25, which is larger than the 4 characters the example text mentions.
        /// </summary>
        [DisplayOrder(14), PrintOrder(0), IRecipient("Suffix"), ImportExportColumnName("1 Employee's suffix"), ImportExportExampleData("Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,)."), MaxLength(25)]
        string Employees_suffix_ { get; set; }

        /// <summary>
        /// The member is Required with a declared maximum of 70, the same limit as the employer's
        /// first address member. Its recipient key is StreetAddress1.
        /// </summary>
        [DisplayOrder(15), PrintOrder(0), IRecipient("StreetAddress1"), ImportExportColumnName("3 Street address 1"), ImportExportExampleData("Employee's Address 1 must contain between 1 and 40 characters."), SbaPrintColumnName("R-Addr Line 1"), MaxLength(70), Required]
        string Employee_Street_Addresses { get; set; }

        /// <summary>
        /// This member is optional, with recipient key StreetAddress2 and a declared maximum of
        /// 250. Renaming this property changes the member name that every implementer of the
        /// interface must declare.
        /// </summary>
        [DisplayOrder(16), PrintOrder(0), IRecipient("StreetAddress2"), ImportExportColumnName("3 Street address 2"), ImportExportExampleData("Employee's Address 2 may contain between 1 and 40 characters."), SbaPrintColumnName("R-Addr Line 2"), MaxLength(250)]
        string Emploee_Street_Address2 { get; set; }

        /// <summary>
        /// The member is Required with a declared maximum of 22, matching the employer city.
        /// </summary>
        [DisplayOrder(17), PrintOrder(0), IRecipient("City"), ImportExportColumnName("4 City or town"), ImportExportExampleData("Employee's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc."), SbaPrintColumnName("R-City"), MaxLength(22), Required]
        string Employee_City_town_ { get; set; }

        /// <summary>
        /// ForceUppercase, Required and a declared maximum of 17 match the employer state member
        /// exactly.
        /// </summary>
        [DisplayOrder(18), PrintOrder(0), IRecipient("State"), ImportExportColumnName("5 State or province"), ImportExportExampleData("Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes."), SbaPrintColumnName("R-State"), MaxLength(17), ForceUppercase, Required]
        string Employee_State_Province_ { get; set; }

        /// <summary>
        /// The example text here accepts any valid two-letter country code, not only US.
        /// DefaultValue("US"), MaxLength(2), ForceUppercase and Required are all set.
        /// </summary>
        [DisplayOrder(19), PrintOrder(0), IRecipient("Country"), ImportExportColumnName("6 Country"), ImportExportExampleData("Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes."), SbaPrintColumnName("R-Country"), MaxLength(2), DefaultValue("US"), ForceUppercase, Required]
        string Employee_Country_ { get; set; }

        /// <summary>
        /// The member is Required with a declared maximum of 16 and recipient key PostalCode. It is
        /// the same limit as the employer ZIP, so a 10-character 12345-6789 entry fits.
        /// </summary>
        [DisplayOrder(20), PrintOrder(0), IRecipient("PostalCode"), ImportExportColumnName("6 ZIP or foreign postal code"), ImportExportExampleData("Employee's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("R-Zip"), MaxLength(16), Required]
        string Employee_ZIP_Foreign_Code_ { get; set; }

        /// <summary>
        /// The employee phone is optional, while the employer phone is Required. It has no print
        /// column name attribute, and the declared maximum is 30.
        /// </summary>
        [DisplayOrder(21), PrintOrder(0), IRecipient("PhoneNumber"), ImportExportColumnName("Telephone no"), ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import."), MaxLength(30)]
        string Recipient_phone_ { get; set; }

        /// <summary>
        /// The member is optional with no print column name and a declared maximum of 250, the same
        /// as the payer email. It is the last member with an IRecipient key.
        /// </summary>
        [DisplayOrder(22), PrintOrder(0), IRecipient("Email"), ImportExportColumnName("Email"), ImportExportExampleData("If an employee email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed."), MaxLength(250)]
        string Recipient_email_ { get; set; }

        /// <summary>
        /// The age is held as a string, not a number, so a value such as 45 is text limited to
        /// three characters by MaxLength(3). No member from this slot onward carries an IPayer or
        /// IRecipient attribute.
        /// </summary>
        [DisplayOrder(23), PrintOrder(0), ImportExportColumnName("Employee's Age on January 1"), ImportExportExampleData("Up to three numeric characters"), SbaPrintColumnName("Employee Age"), MaxLength(3)]
        string Employee__Age_Jan_First_ { get; set; }

        /// <summary>
        /// This is also text: a two-character value such as 01 keeps its leading zero, which a
        /// numeric type would drop. No attribute restricts the value to 01 through 12.
        /// </summary>
        [DisplayOrder(24), PrintOrder(0), ImportExportColumnName("Plan Start Month"), ImportExportExampleData("Plan Start Month is a 2-digit number"), SbaPrintColumnName("Plan Start Month"), MaxLength(2)]
        string Plan_start_month_fmt_ { get; set; }

        /// <summary>
        /// This member starts the offer-of-coverage run: an all-12-months code at slot 25, then
        /// twelve monthly codes at slots 26 to 37, so month m sits at 25 + m. Each is a
        /// two-character string tagged ForceUppercase, and every code listed in the example text,
        /// such as 1A, fits MaxLength(2) exactly. The rule that the months stay blank when the
        /// all-12 code is used is stated only in the example text.
        /// </summary>
        [DisplayOrder(25), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage All 12 Months"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code All12"), MaxLength(2), ForceUppercase]
        string _12months_Offer_Coverage_ { get; set; }

        /// <summary>
        /// The January code sits at slot 26 = 25 + 1. DisplayOrder values are consecutive across
        /// the whole interface, so inserting a member here means renumbering every slot after it.
        /// </summary>
        [DisplayOrder(26), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Jan"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Jan"), MaxLength(2), ForceUppercase]
        string Jan_Coverage_ { get; set; }

        /// <summary>
        /// The February code sits at slot 27. Its print name, Coverage Offer Code Feb, follows the
        /// pattern of a fixed prefix plus a three-letter month used for every month in this run.
        /// </summary>
        [DisplayOrder(27), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Feb"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Feb"), MaxLength(2), ForceUppercase]
        string Feb_Coverage_ { get; set; }

        /// <summary>
        /// The March code sits at slot 28. It has the same limits as the all-12 code, so a
        /// three-character entry exceeds MaxLength(2).
        /// </summary>
        [DisplayOrder(28), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Mar"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Mar"), MaxLength(2), ForceUppercase]
        string Mar_Coverage_ { get; set; }

        /// <summary>
        /// The April code sits at slot 29. The example text repeats the all-12 rule word for word
        /// on every month, so changing that guidance means editing thirteen separate strings.
        /// </summary>
        [DisplayOrder(29), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Apr"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Apr"), MaxLength(2), ForceUppercase]
        string Apr_Coverage_ { get; set; }

        /// <summary>
        /// The May code sits at slot 30. The header, print name and property name all use the same
        /// month spelling here.
        /// </summary>
        [DisplayOrder(30), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage May"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code May"), MaxLength(2), ForceUppercase]
        string May_Coverage_ { get; set; }

        /// <summary>
        /// The June code sits at slot 31. The header spells the month out as June, while the print
        /// name uses Jun and the property is Jun_Coverage_, so each string has to be matched on its
        /// own terms.
        /// </summary>
        [DisplayOrder(31), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage June"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Jun"), MaxLength(2), ForceUppercase]
        string Jun_Coverage_ { get; set; }

        /// <summary>
        /// The July code sits at slot 32 with the same split: July in the header, Jul in the print
        /// name and in the property name.
        /// </summary>
        [DisplayOrder(32), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage July"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Jul"), MaxLength(2), ForceUppercase]
        string Jul_Coverage_ { get; set; }

        /// <summary>
        /// The August code sits at slot 33. The header, print name and property all use Aug.
        /// </summary>
        [DisplayOrder(33), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Aug"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Aug"), MaxLength(2), ForceUppercase]
        string Aug_Coverage_ { get; set; }

        /// <summary>
        /// The September code sits at slot 34. The header and property use Sept, while the print
        /// name uses Sep.
        /// </summary>
        [DisplayOrder(34), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Sept"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Sep"), MaxLength(2), ForceUppercase]
        string Sept_Coverage_ { get; set; }

        /// <summary>
        /// The October code sits at slot 35. Like every monthly code it has no Required attribute,
        /// so it may be left empty.
        /// </summary>
        [DisplayOrder(35), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Oct"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Oct"), MaxLength(2), ForceUppercase]
        string Oct_Coverage_ { get; set; }

        /// <summary>
        /// The November code sits at slot 36. It is two characters at most and is flagged
        /// ForceUppercase.
        /// </summary>
        [DisplayOrder(36), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Nov"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Nov"), MaxLength(2), ForceUppercase]
        string Nov_Coverage_ { get; set; }

        /// <summary>
        /// December closes the run at slot 37 = 25 + 12. The contribution run starts at the next
        /// slot, 38.
        /// </summary>
        [DisplayOrder(37), PrintOrder(0), ImportExportColumnName("14 Offer of Coverage Dec"), ImportExportExampleData("Employer Offer of Coverage codes is one of the following: 1A 1B 1C 1D 1E 1F 1G 1H 1J 1K 1L 1M 1N 1O 1P 1Q 1R 1S 1T 1U   If you enter an offer of coverage for all 12 months all other month fields should be blank."), SbaPrintColumnName("Coverage Offer Code Dec"), MaxLength(2), ForceUppercase]
        string Dec_Coverage_ { get; set; }

        /// <summary>
        /// This member starts the contribution run: all-12 at slot 38, then January through
        /// December at 39 to 50, so month m sits at 38 + m. The values are decimal?, so a member
        /// can hold no value, which is distinct from an entered 0.00. None of the decimal members
        /// has a MaxLength attribute.
        /// </summary>
        [DisplayOrder(38), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions)  all 12 Months"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field. If you enter an amount for all 12 months, all other month fields should 0.00."), SbaPrintColumnName("Employee Share All12")]
        decimal? Employee_Contr_12Months_ { get; set; }

        /// <summary>
        /// The January contribution sits at slot 39. Only the all-12 member's example text mentions
        /// setting the other months to 0.00; the monthly members, starting here, carry the shorter
        /// text.
        /// </summary>
        [DisplayOrder(39), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Jan"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Jan")]
        decimal? Employee_Contr_Jan_ { get; set; }

        /// <summary>
        /// The February contribution sits at slot 40 = 38 + 2. The decimal type keeps base-ten
        /// amounts such as 123.45 exactly, with no binary rounding.
        /// </summary>
        [DisplayOrder(40), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Feb"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Feb")]
        decimal? Employee_Contr_Feb_ { get; set; }

        /// <summary>
        /// The March contribution sits at slot 41. The example text ties an amount to certain offer
        /// codes, but no attribute links this member to Mar_Coverage_.
        /// </summary>
        [DisplayOrder(41), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Mar"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Mar")]
        decimal? Employee_Contr_Mar_ { get; set; }

        /// <summary>
        /// The April contribution sits at slot 42. No lower or upper bound is declared, so no
        /// attribute here rules out a negative amount.
        /// </summary>
        [DisplayOrder(42), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Apr"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Apr")]
        decimal? Employee_Contr_Apr_ { get; set; }

        /// <summary>
        /// The May contribution sits at slot 43. Its print name follows the Employee Share plus
        /// three-letter month pattern used across this run.
        /// </summary>
        [DisplayOrder(43), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) May"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share May")]
        decimal? Employee_Contr_May_ { get; set; }

        /// <summary>
        /// The June contribution sits at slot 44. The header says June, while the print name and
        /// the property say Jun.
        /// </summary>
        [DisplayOrder(44), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) June"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Jun")]
        decimal? Employee_Contr_Jun_ { get; set; }

        /// <summary>
        /// The July contribution sits at slot 45. The header says July, while the print name and
        /// the property say Jul.
        /// </summary>
        [DisplayOrder(45), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) July"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Jul")]
        decimal? Employee_Contr_Jul_ { get; set; }

        /// <summary>
        /// The August contribution sits at slot 46. It holds null when no amount is given, which
        /// stays distinct from an entered 0.
        /// </summary>
        [DisplayOrder(46), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Aug"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Aug")]
        decimal? Employee_Contr_Aug_ { get; set; }

        /// <summary>
        /// The September contribution sits at slot 47. The header and property use Sept, while the
        /// print name uses Sep.
        /// </summary>
        [DisplayOrder(47), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Sept"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Sep")]
        decimal? Employee_Contr_Sept_ { get; set; }

        /// <summary>
        /// The October contribution sits at slot 48. As with every month in this run, no Required
        /// attribute is attached.
        /// </summary>
        [DisplayOrder(48), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Oct"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Oct")]
        decimal? Employee_Contr_Oct_ { get; set; }

        /// <summary>
        /// The November contribution sits at slot 49, and its print name is Employee Share Nov.
        /// </summary>
        [DisplayOrder(49), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Nov"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Nov")]
        decimal? Employee_Contr_Nov_ { get; set; }

        /// <summary>
        /// The December contribution sits at slot 50 = 38 + 12, which ends the contribution run
        /// before the safe-harbor codes start at 51.
        /// </summary>
        [DisplayOrder(50), PrintOrder(0), ImportExportColumnName("15 Employee Required Contribution (see instructions) Dec"), ImportExportExampleData("Employee Required Contribution (see instructions) of Lowest Cost Monthly Premium, for Self-Only Minimum Value Coverage. Only enter amount if code 1B, 1C, 1D, 1E, 1J or 1K is entered in previous Offer of Coverage field."), SbaPrintColumnName("Employee Share Dec")]
        decimal? Employee_Contr_Dec_ { get; set; }

        /// <summary>
        /// The safe-harbor run mirrors the offer-code layout: all-12 at slot 51, then months at 52
        /// to 63, so month m sits at 51 + m. Each is a two-character ForceUppercase string. The
        /// all-12 member's name does not share the Section_4980H_ prefix of the monthly members, so
        /// the two cannot be found by a common prefix.
        /// </summary>
        [DisplayOrder(51), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) All 12 Months"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable). If a code is entered for all 12 months, all other month fields should be blank."), SbaPrintColumnName("Safe Harbor Code All12"), MaxLength(2), ForceUppercase]
        string Safe_Habor_Other_Relieve_ { get; set; }

        /// <summary>
        /// The January safe-harbor code sits at slot 52 = 51 + 1. Its example text is the short
        /// form, without the all-12 rule.
        /// </summary>
        [DisplayOrder(52), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Jan"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Jan"), MaxLength(2), ForceUppercase]
        string Section_4980H_Jan_ { get; set; }

        /// <summary>
        /// The February code sits at slot 53, with MaxLength(2) and ForceUppercase like the offer
        /// codes.
        /// </summary>
        [DisplayOrder(53), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Feb"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Feb"), MaxLength(2), ForceUppercase]
        string Section_4980H_Feb_ { get; set; }

        /// <summary>
        /// The March code sits at slot 54, and its print name is Safe Harbor Code Mar.
        /// </summary>
        [DisplayOrder(54), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Mar"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Mar"), MaxLength(2), ForceUppercase]
        string Section_4980H_Mar_ { get; set; }

        /// <summary>
        /// The April code sits at slot 55. Like every safe-harbor member it is optional.
        /// </summary>
        [DisplayOrder(55), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Apr"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Apr"), MaxLength(2), ForceUppercase]
        string Section_4980H_Apr_ { get; set; }

        /// <summary>
        /// The May code sits at slot 56. It has the same two-character, upper-cased limits as the
        /// rest of the run.
        /// </summary>
        [DisplayOrder(56), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) May"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code May"), MaxLength(2), ForceUppercase]
        string Section_4980H_May_ { get; set; }

        /// <summary>
        /// The June code sits at slot 57. The header spells out June, while the print name and the
        /// property use Jun.
        /// </summary>
        [DisplayOrder(57), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) June"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Jun"), MaxLength(2), ForceUppercase]
        string Section_4980H_Jun_ { get; set; }

        /// <summary>
        /// The July code sits at slot 58. The header spells out July, while the print name and the
        /// property use Jul.
        /// </summary>
        [DisplayOrder(58), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) July"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Jul"), MaxLength(2), ForceUppercase]
        string Section_4980H_Jul_ { get; set; }

        /// <summary>
        /// The August code sits at slot 59.
        /// </summary>
        [DisplayOrder(59), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Aug"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Aug"), MaxLength(2), ForceUppercase]
        string Section_4980H_Aug_ { get; set; }

        /// <summary>
        /// The September code sits at slot 60. The header and property use Sept, while the print
        /// name uses Sep.
        /// </summary>
        [DisplayOrder(60), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Sept"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Sep"), MaxLength(2), ForceUppercase]
        string Section_4980H_Sept_ { get; set; }

        /// <summary>
        /// The October code sits at slot 61, and its print name is Safe Harbor Code Oct.
        /// </summary>
        [DisplayOrder(61), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Oct"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Oct"), MaxLength(2), ForceUppercase]
        string Section_4980H_Oct_ { get; set; }

        /// <summary>
        /// The November code sits at slot 62.
        /// </summary>
        [DisplayOrder(62), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Nov"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Nov"), MaxLength(2), ForceUppercase]
        string Section_4980H_Nov_ { get; set; }

        /// <summary>
        /// The December code sits at slot 63 = 51 + 12, which ends the safe-harbor run.
        /// </summary>
        [DisplayOrder(63), PrintOrder(0), ImportExportColumnName("16 Section 4980H Safe Harbor and Other Relief (enter code, if applicable) Dec"), ImportExportExampleData("Applicable Section 4980H Safe Harbor (enter code, if applicable)"), SbaPrintColumnName("Safe Harbor Code Dec"), MaxLength(2), ForceUppercase]
        string Section_4980H_Dec_ { get; set; }

        /// <summary>
        /// This member starts the ZIP run: all-12 at slot 64, then months at 65 to 76, so month m
        /// sits at 64 + m. Each has a declared maximum of 15, which holds a 10-character 12345-6789
        /// value. None is Required, and none carries ForceUppercase.
        /// </summary>
        [DisplayOrder(64), PrintOrder(0), ImportExportColumnName("17 Zip Code All 12 Months"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code All12"), MaxLength(15)]
        string ZIP_code_ { get; set; }

        /// <summary>
        /// The January ZIP sits at slot 65. Property names in this run spell the month in lower
        /// case, in full for January through July and abbreviated from August.
        /// </summary>
        [DisplayOrder(65), PrintOrder(0), ImportExportColumnName("17 Zip Code Jan"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Jan"), MaxLength(15)]
        string Zip_code_january_ { get; set; }

        /// <summary>
        /// The February ZIP sits at slot 66, and its print name is Zip Code Feb.
        /// </summary>
        [DisplayOrder(66), PrintOrder(0), ImportExportColumnName("17 Zip Code Feb"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Feb"), MaxLength(15)]
        string Zip_code_february_ { get; set; }

        /// <summary>
        /// The March ZIP sits at slot 67.
        /// </summary>
        [DisplayOrder(67), PrintOrder(0), ImportExportColumnName("17 Zip Code Mar"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Mar"), MaxLength(15)]
        string Zip_code_march_ { get; set; }

        /// <summary>
        /// The April ZIP sits at slot 68.
        /// </summary>
        [DisplayOrder(68), PrintOrder(0), ImportExportColumnName("17 Zip Code Apr"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Apr"), MaxLength(15)]
        string Zip_code_april_ { get; set; }

        /// <summary>
        /// The May ZIP sits at slot 69.
        /// </summary>
        [DisplayOrder(69), PrintOrder(0), ImportExportColumnName("17  Zip Code May"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code May"), MaxLength(15)]
        string Zip_code_may_ { get; set; }

        /// <summary>
        /// The June ZIP sits at slot 70. The property uses june, while the print name uses Jun.
        /// </summary>
        [DisplayOrder(70), PrintOrder(0), ImportExportColumnName("17  Zip Code June"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Jun"), MaxLength(15)]
        string Zip_code_june_ { get; set; }

        /// <summary>
        /// The July ZIP sits at slot 71. The property uses july, while the print name uses Jul.
        /// </summary>
        [DisplayOrder(71), PrintOrder(0), ImportExportColumnName("17  Zip Code July"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Jul"), MaxLength(15)]
        string Zip_code_july_ { get; set; }

        /// <summary>
        /// The August ZIP sits at slot 72. From here the property names switch to short forms such
        /// as aug.
        /// </summary>
        [DisplayOrder(72), PrintOrder(0), ImportExportColumnName("17 Zip Code Aug"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Aug"), MaxLength(15)]
        string Zip_code_aug_ { get; set; }

        /// <summary>
        /// The September ZIP sits at slot 73. The property uses sept, while the print name uses
        /// Sep.
        /// </summary>
        [DisplayOrder(73), PrintOrder(0), ImportExportColumnName("17 Zip Code Sept"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Sep"), MaxLength(15)]
        string Zip_code_sept_ { get; set; }

        /// <summary>
        /// The October ZIP sits at slot 74.
        /// </summary>
        [DisplayOrder(74), PrintOrder(0), ImportExportColumnName("17 Zip Code Oct"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Oct"), MaxLength(15)]
        string Zip_code_oct_ { get; set; }

        /// <summary>
        /// The November ZIP sits at slot 75.
        /// </summary>
        [DisplayOrder(75), PrintOrder(0), ImportExportColumnName("17 Zip Code Nov"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Nov"), MaxLength(15)]
        string Zip_code_nov_ { get; set; }

        /// <summary>
        /// The December ZIP sits at slot 76 = 64 + 12. The next slot, 77, is the self-insured
        /// checkbox.
        /// </summary>
        [DisplayOrder(76), PrintOrder(0), ImportExportColumnName("17 Zip Code Dec"), ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("Zip Code Dec"), MaxLength(15)]
        string Zip_code_dec_ { get; set; }

        /// <summary>
        /// This checkbox sits at slot 77, and its example text says it decides whether the thirteen
        /// covered-individual blocks below should be filled. Only that text states the link; no
        /// attribute ties the blocks to this value. bool? keeps a blank (null) separate from an
        /// explicit false, even though the example text treats the two alike.
        /// </summary>
        [DisplayOrder(77), PrintOrder(0), ImportExportColumnName("Employer provided self-insured coverage"), ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked.  Blank = FALSE. Note: If employer is Self-Insured enter all covered individuals in the subsequent columns."), SbaPrintColumnName("Employer Provided Self Insured CB")]
        bool? Covered_individuals_ { get; set; }

        //Covered Individual 1
        [DisplayOrder(78), PrintOrder(0), ImportExportColumnName("18 First name of covered individual  1"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C1-First Name"), MaxLength(40)]
        string Covered_FirstName1_ { get; set; }

        /// <summary>
        /// Each covered-individual block holds 18 members in the same order: first name, middle
        /// initial, last name, SSN, date of birth, the all-12 flag and twelve monthly flags. Block
        /// n starts at DisplayOrder 78 + 18 × (n − 1), and its header number is 17 + n. For block 1
        /// that gives 78 and 18, so this middle initial sits at 79. MaxLength(1) allows a single
        /// letter.
        /// </summary>
        [DisplayOrder(79), PrintOrder(0), ImportExportColumnName("18 Middle initial of covered individual  1"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C1-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial1_ { get; set; }

        /// <summary>
        /// The last name sits at slot 80 with a declared maximum of 40, like the first name. No
        /// covered-individual member is Required, and the example text says a block stays blank
        /// unless the self-insured box is TRUE.
        /// </summary>
        [DisplayOrder(80), PrintOrder(0), ImportExportColumnName("18 Last name of covered individual  1"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C1-Last Name"), MaxLength(40)]
        string Covered_LastName1_ { get; set; }

        /// <summary>
        /// MaxLength(11) fits XXX-XX-XXXX exactly (9 digits plus 2 hyphens). An entry without
        /// hyphens is 9 characters and also fits, so the length limit alone does not force the
        /// hyphenated form.
        /// </summary>
        [DisplayOrder(81), PrintOrder(0), ImportExportColumnName("18 SSN of covered individual 1"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 1"), MaxLength(11)]
        string Covered_SSN_TIN1_ { get; set; }

        /// <summary>
        /// The date of birth is DateTime? with no length limit, and null means no date. The example
        /// text asks for it only when the SSN is absent, but nothing declared here makes the two
        /// exclusive.
        /// </summary>
        [DisplayOrder(82), PrintOrder(0), ImportExportColumnName("18 DOB (if SSN or other TIN is not available) of covered individual 1"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 1")]
        DateTime? Covered_DOB1_ { get; set; }

        /// <summary>
        /// The print names switch pattern here. Name members use the C1-First Name style, with the
        /// number right after C, while TIN, DOB, the all-12 flag and the month flags use the C-TIN
        /// 1 style, with the number at the end.
        /// </summary>
        [DisplayOrder(83), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 1")]
        bool? Covered_all_12_months1_ { get; set; }

        /// <summary>
        /// The monthly flags for block 1 fill slots 84 to 95. Month m in block n sits at 78 + 18 ×
        /// (n − 1) + 5 + m, so January here is 78 + 0 + 5 + 1 = 84.
        /// </summary>
        [DisplayOrder(84), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 1")]
        bool? Jan1_ { get; set; }

        /// <summary>
        /// The February flag sits at slot 85. Each monthly flag is bool?, so three states exist:
        /// true, false and no value.
        /// </summary>
        [DisplayOrder(85), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 1")]
        bool? Feb1_ { get; set; }

        /// <summary>
        /// The March flag sits at slot 86, and its print name is C-Mar 1.
        /// </summary>
        [DisplayOrder(86), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 1")]
        bool? Mar1_ { get; set; }

        [DisplayOrder(87), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 1")]
        bool? Apr1_ { get; set; }

        [DisplayOrder(88), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 1")]
        bool? May1_ { get; set; }

        /// <summary>
        /// The June flag sits at slot 89. The property Jun1_ puts the block number after the month,
        /// so Jun1_, Jun10_, Jun11_ and Jun12_ differ only in their trailing digits.
        /// </summary>
        [DisplayOrder(89), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 1")]
        bool? Jun1_ { get; set; }

        [DisplayOrder(90), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 1")]
        bool? Jul1_ { get; set; }

        [DisplayOrder(91), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 1")]
        bool? Aug1_ { get; set; }

        /// <summary>
        /// The September flag sits at slot 92. Covered-individual flags use Sep in the property
        /// name, while the employer runs use Sept.
        /// </summary>
        [DisplayOrder(92), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 1")]
        bool? Sep1_ { get; set; }

        [DisplayOrder(93), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 1")]
        bool? Oct1_ { get; set; }

        [DisplayOrder(94), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 1")]
        bool? Nov1_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 95 = 78 + 17, the last member of block 1. Block 2 starts
        /// at 96.
        /// </summary>
        [DisplayOrder(95), PrintOrder(0), ImportExportColumnName("18 Covered individual 1 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 1")]
        bool? Dec1_ { get; set; }

        // Covered Individual 2
        [DisplayOrder(96), PrintOrder(0), ImportExportColumnName("19 First name of covered individual  2"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C2-First Name"), MaxLength(40)]
        string Covered_FirstName2_ { get; set; }

        /// <summary>
        /// Block 2 starts at 78 + 18 × 1 = 96, so this middle initial sits at 97, and the header
        /// number is 17 + 2 = 19. The member order and the limits repeat block 1.
        /// </summary>
        [DisplayOrder(97), PrintOrder(0), ImportExportColumnName("19 Middle initial of covered individual  2"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C2-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial2_ { get; set; }

        [DisplayOrder(98), PrintOrder(0), ImportExportColumnName("19 Last name of covered individual  2"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C2-Last Name"), MaxLength(40)]
        string Covered_LastName2_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 99. Its print name, C-TIN 2, ends with the block number, while the
        /// name members above use C2- as a prefix.
        /// </summary>
        [DisplayOrder(99), PrintOrder(0), ImportExportColumnName("19 SSN of covered individual 2"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 2"), MaxLength(11)]
        string Covered_SSN_TIN2_ { get; set; }

        /// <summary>
        /// The date of birth sits at slot 100. As a DateTime? it can be absent.
        /// </summary>
        [DisplayOrder(100), PrintOrder(0), ImportExportColumnName("19 DOB (if SSN or other TIN is not available) of covered individual 2"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 2")]
        DateTime? Covered_DOB2_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 101 = 96 + 5. Nothing declared here clears or checks the
        /// monthly flags below when it is true.
        /// </summary>
        [DisplayOrder(101), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 2")]
        bool? Covered_all_12_months2_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 102 = 96 + 6.
        /// </summary>
        [DisplayOrder(102), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 2")]
        bool? Jan2_ { get; set; }

        [DisplayOrder(103), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 2")]
        bool? Feb2_ { get; set; }

        [DisplayOrder(104), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 2")]
        bool? Mar2_ { get; set; }

        [DisplayOrder(105), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 2")]
        bool? Apr2_ { get; set; }

        [DisplayOrder(106), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 2")]
        bool? May2_ { get; set; }

        /// <summary>
        /// The June flag sits at slot 107. The header spells out June, while the print name uses
        /// C-Jun 2.
        /// </summary>
        [DisplayOrder(107), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 2")]
        bool? Jun2_ { get; set; }

        [DisplayOrder(108), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 2")]
        bool? Jul2_ { get; set; }

        [DisplayOrder(109), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 2")]
        bool? Aug2_ { get; set; }

        [DisplayOrder(110), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 2")]
        bool? Sep2_ { get; set; }

        [DisplayOrder(111), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 2")]
        bool? Oct2_ { get; set; }

        [DisplayOrder(112), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 2")]
        bool? Nov2_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 113 = 96 + 17, which ends block 2. Block 3 starts at 114.
        /// </summary>
        [DisplayOrder(113), PrintOrder(0), ImportExportColumnName("19 Covered individual 2 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 2")]
        bool? Dec2_ { get; set; }

        // Covered Individual 3

        [DisplayOrder(114), PrintOrder(0), ImportExportColumnName("20 First name of covered individual  3"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C3-First Name"), MaxLength(40)]
        string Covered_FirstName3_ { get; set; }

        /// <summary>
        /// Block 3 starts at 78 + 18 × 2 = 114, so this middle initial sits at 115, and the header
        /// number is 20.
        /// </summary>
        [DisplayOrder(115), PrintOrder(0), ImportExportColumnName("20 Middle initial of covered individual  3"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C3-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial3_ { get; set; }

        [DisplayOrder(116), PrintOrder(0), ImportExportColumnName("20 Last name of covered individual  3"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C3-Last Name"), MaxLength(40)]
        string Covered_LastName3_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 117, with a declared maximum of 11 like every covered-individual
        /// SSN.
        /// </summary>
        [DisplayOrder(117), PrintOrder(0), ImportExportColumnName("20 SSN of covered individual 3"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 3"), MaxLength(11)]
        string Covered_SSN_TIN3_ { get; set; }

        [DisplayOrder(118), PrintOrder(0), ImportExportColumnName("20 DOB (if SSN or other TIN is not available) of covered individual 3"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 3")]
        DateTime? Covered_DOB3_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 119 = 114 + 5. Its print name is C-All12 3.
        /// </summary>
        [DisplayOrder(119), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 3")]
        bool? Covered_all_12_months3_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 120 = 114 + 6.
        /// </summary>
        [DisplayOrder(120), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 3")]
        bool? Jan3_ { get; set; }

        [DisplayOrder(121), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 3")]
        bool? Feb3_ { get; set; }

        [DisplayOrder(122), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 3")]
        bool? Mar3_ { get; set; }

        [DisplayOrder(123), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 3")]
        bool? Apr3_ { get; set; }

        [DisplayOrder(124), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 3")]
        bool? May3_ { get; set; }

        [DisplayOrder(125), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 3")]
        bool? Jun3_ { get; set; }

        [DisplayOrder(126), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 3")]
        bool? Jul3_ { get; set; }

        [DisplayOrder(127), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 3")]
        bool? Aug3_ { get; set; }

        [DisplayOrder(128), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 3")]
        bool? Sep3_ { get; set; }

        [DisplayOrder(129), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 3")]
        bool? Oct3_ { get; set; }

        [DisplayOrder(130), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 3")]
        bool? Nov3_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 131, which ends block 3. Block 4 starts at 132.
        /// </summary>
        [DisplayOrder(131), PrintOrder(0), ImportExportColumnName("20 Covered individual 3 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 3")]
        bool? Dec3_ { get; set; }

        // Covered Individual 4

        [DisplayOrder(132), PrintOrder(0), ImportExportColumnName("21 First name of covered individual  4"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C4-First Name"), MaxLength(40)]
        string Covered_FirstName4_ { get; set; }

        /// <summary>
        /// Block 4 starts at 78 + 18 × 3 = 132, so this middle initial sits at 133, and the header
        /// number is 21.
        /// </summary>
        [DisplayOrder(133), PrintOrder(0), ImportExportColumnName("21 Middle initial of covered individual  4"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C4-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial4_ { get; set; }

        [DisplayOrder(134), PrintOrder(0), ImportExportColumnName("21 Last name of covered individual  4"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C4-Last Name"), MaxLength(40)]
        string Covered_LastName4_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 135. The example text asks for hyphens, and this block's header
        /// reads 21 SSN of covered individual 4.
        /// </summary>
        [DisplayOrder(135), PrintOrder(0), ImportExportColumnName("21 SSN of covered individual 4"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 4"), MaxLength(11)]
        string Covered_SSN_TIN4_ { get; set; }

        [DisplayOrder(136), PrintOrder(0), ImportExportColumnName("21 DOB (if SSN or other TIN is not available) of covered individual 4"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 4")]
        DateTime? Covered_DOB4_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 137 = 132 + 5.
        /// </summary>
        [DisplayOrder(137), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 4")]
        bool? Covered_all_12_months4_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 138 = 132 + 6.
        /// </summary>
        [DisplayOrder(138), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 4")]
        bool? Jan4_ { get; set; }

        [DisplayOrder(139), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 4")]
        bool? Feb4_ { get; set; }

        [DisplayOrder(140), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 4")]
        bool? Mar4_ { get; set; }

        [DisplayOrder(141), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 4")]
        bool? Apr4_ { get; set; }

        [DisplayOrder(142), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 4")]
        bool? May4_ { get; set; }

        [DisplayOrder(143), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 4")]
        bool? Jun4_ { get; set; }

        [DisplayOrder(144), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 4")]
        bool? Jul4_ { get; set; }

        [DisplayOrder(145), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 4")]
        bool? Aug4_ { get; set; }

        [DisplayOrder(146), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 4")]
        bool? Sep4_ { get; set; }

        [DisplayOrder(147), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 4")]
        bool? Oct4_ { get; set; }


        /// <summary>
        /// The November flag sits at slot 148, one before the block's last slot.
        /// </summary>
        [DisplayOrder(148), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 4")]
        bool? Nov4_ { get; set; }


        /// <summary>
        /// The December flag sits at slot 149 = 132 + 17. Block 5 starts at 150.
        /// </summary>
        [DisplayOrder(149), PrintOrder(0), ImportExportColumnName("21 Covered individual 4 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 4")]
        bool? Dec4_ { get; set; }

        //Covered Individual 5
        [DisplayOrder(150), PrintOrder(0), ImportExportColumnName("22 First name of covered individual  5"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C5-First Name"), MaxLength(40)]
        string Covered_FirstName5_ { get; set; }

        /// <summary>
        /// Block 5 starts at 78 + 18 × 4 = 150, so this middle initial sits at 151, and the header
        /// number is 22.
        /// </summary>
        [DisplayOrder(151), PrintOrder(0), ImportExportColumnName("22 Middle initial of covered individual  5"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C5-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial5_ { get; set; }

        [DisplayOrder(152), PrintOrder(0), ImportExportColumnName("22 Last name of covered individual  5"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C5-Last Name"), MaxLength(40)]
        string Covered_LastName5_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 153, and its print name is C-TIN 5.
        /// </summary>
        [DisplayOrder(153), PrintOrder(0), ImportExportColumnName("22 SSN of covered individual 5"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 5"), MaxLength(11)]
        string Covered_SSN_TIN5_ { get; set; }

        /// <summary>
        /// The date of birth sits at slot 154. The example text asks for the MM/DD/YYYY format, but
        /// the DateTime? type itself holds a date, not text in any format.
        /// </summary>
        [DisplayOrder(154), PrintOrder(0), ImportExportColumnName("22 DOB (if SSN or other TIN is not available) of covered individual 5"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 5")]
        DateTime? Covered_DOB5_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 155 = 150 + 5.
        /// </summary>
        [DisplayOrder(155), PrintOrder(0), ImportExportColumnName("22  Covered individual 5 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 5")]
        bool? Covered_all_12_months5_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 156 = 150 + 6.
        /// </summary>
        [DisplayOrder(156), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 5")]
        bool? Jan5_ { get; set; }

        [DisplayOrder(157), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 5")]
        bool? Feb5_ { get; set; }

        [DisplayOrder(158), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 5")]
        bool? Mar5_ { get; set; }

        [DisplayOrder(159), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 5")]
        bool? Apr5_ { get; set; }

        [DisplayOrder(160), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 5")]
        bool? May5_ { get; set; }

        [DisplayOrder(161), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 5")]
        bool? Jun5_ { get; set; }

        [DisplayOrder(162), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 5")]
        bool? Jul5_ { get; set; }

        [DisplayOrder(163), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 5")]
        bool? Aug5_ { get; set; }

        [DisplayOrder(164), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 5")]
        bool? Sep5_ { get; set; }

        [DisplayOrder(165), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 5")]
        bool? Oct5_ { get; set; }

        [DisplayOrder(166), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 5")]
        bool? Nov5_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 167 = 150 + 17, which ends block 5.
        /// </summary>
        [DisplayOrder(167), PrintOrder(0), ImportExportColumnName("22 Covered individual 5 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 5")]
        bool? Dec5_ { get; set; }

        //Covered Individual 6

        [DisplayOrder(168), PrintOrder(0), ImportExportColumnName("23 First name of covered individual  6"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C6-First Name"), MaxLength(40)]
        string Covered_FirstName6_ { get; set; }

        /// <summary>
        /// Block 6 starts at 78 + 18 × 5 = 168, so this middle initial sits at 169, and the header
        /// number is 23.
        /// </summary>
        [DisplayOrder(169), PrintOrder(0), ImportExportColumnName("23 Middle initial of covered individual  6"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C6-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial6_ { get; set; }

        [DisplayOrder(170), PrintOrder(0), ImportExportColumnName("23 Last name of covered individual  6"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C6-Last Name"), MaxLength(40)]
        string Covered_LastName6_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 171, and its print name is C-TIN 6.
        /// </summary>
        [DisplayOrder(171), PrintOrder(0), ImportExportColumnName("23 SSN of covered individual 6"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 6"), MaxLength(11)]
        string Covered_SSN_TIN6_ { get; set; }

        [DisplayOrder(172), PrintOrder(0), ImportExportColumnName("23 DOB (if SSN or other TIN is not available) of covered individual 6"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 6")]
        DateTime? Covered_DOB6_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 173 = 168 + 5.
        /// </summary>
        [DisplayOrder(173), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 6")]
        bool? Covered_all_12_months6_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 174 = 168 + 6.
        /// </summary>
        [DisplayOrder(174), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 6")]
        bool? Jan6_ { get; set; }

        [DisplayOrder(175), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 6")]
        bool? Feb6_ { get; set; }

        [DisplayOrder(176), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 6")]
        bool? Mar6_ { get; set; }

        [DisplayOrder(177), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 6")]
        bool? Apr6_ { get; set; }

        [DisplayOrder(178), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 6")]
        bool? May6_ { get; set; }

        [DisplayOrder(179), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 6")]
        bool? Jun6_ { get; set; }

        [DisplayOrder(180), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 6")]
        bool? Jul6_ { get; set; }

        [DisplayOrder(181), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 6")]
        bool? Aug6_ { get; set; }

        [DisplayOrder(182), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 6")]
        bool? Sep6_ { get; set; }

        [DisplayOrder(183), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 6")]
        bool? Oct6_ { get; set; }

        [DisplayOrder(184), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 6")]
        bool? Nov6_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 185 = 168 + 17. Block 7 starts at 186.
        /// </summary>
        [DisplayOrder(185), PrintOrder(0), ImportExportColumnName("23 Covered individual 6 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 6")]
        bool? Dec6_ { get; set; }

        //Covered Individual 7
        [DisplayOrder(186), PrintOrder(0), ImportExportColumnName("24 First name of covered individual  7"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C7-First Name"), MaxLength(40)]
        string Covered_FirstName7_ { get; set; }

        /// <summary>
        /// Block 7 starts at 78 + 18 × 6 = 186, so this middle initial sits at 187, and the header
        /// number is 24.
        /// </summary>
        [DisplayOrder(187), PrintOrder(0), ImportExportColumnName("24 Middle initial of covered individual  7"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C7-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial7_ { get; set; }

        [DisplayOrder(188), PrintOrder(0), ImportExportColumnName("24 Last name of covered individual  7"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C7-Last Name"), MaxLength(40)]
        string Covered_LastName7_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 189, and its print name is C-TIN 7.
        /// </summary>
        [DisplayOrder(189), PrintOrder(0), ImportExportColumnName("24 SSN of covered individual 7"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 7"), MaxLength(11)]
        string Covered_SSN_TIN7_ { get; set; }

        [DisplayOrder(190), PrintOrder(0), ImportExportColumnName("24 DOB (if SSN or other TIN is not available) of covered individual 7"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 7")]
        DateTime? Covered_DOB7_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 191 = 186 + 5.
        /// </summary>
        [DisplayOrder(191), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 7")]
        bool? Covered_all_12_months7_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 192 = 186 + 6.
        /// </summary>
        [DisplayOrder(192), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 7")]
        bool? Jan7_ { get; set; }

        [DisplayOrder(193), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 7")]
        bool? Feb7_ { get; set; }

        [DisplayOrder(194), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 7")]
        bool? Mar7_ { get; set; }

        [DisplayOrder(195), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 7")]
        bool? Apr7_ { get; set; }

        [DisplayOrder(196), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 7")]
        bool? May7_ { get; set; }

        [DisplayOrder(197), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 7")]
        bool? Jun7_ { get; set; }

        [DisplayOrder(198), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 7")]
        bool? Jul7_ { get; set; }

        [DisplayOrder(199), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 7")]
        bool? Aug7_ { get; set; }

        [DisplayOrder(200), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 7")]
        bool? Sep7_ { get; set; }


        [DisplayOrder(201), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 7")]
        bool? Oct7_ { get; set; }

        [DisplayOrder(202), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 7")]
        bool? Nov7_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 203 = 186 + 17, which ends block 7.
        /// </summary>
        [DisplayOrder(203), PrintOrder(0), ImportExportColumnName("24 Covered individual 7 Dec"), ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 7")]
        bool? Dec7_ { get; set; }

        //Covered Individual 8
        [DisplayOrder(204), PrintOrder(0), ImportExportColumnName("25 First name of covered individual  8"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C8-First Name"), MaxLength(40)]
        string Covered_FirstName8_ { get; set; }

        /// <summary>
        /// Block 8 starts at 78 + 18 × 7 = 204, so this middle initial sits at 205, and the header
        /// number is 25.
        /// </summary>
        [DisplayOrder(205), PrintOrder(0), ImportExportColumnName("25 Middle initial of covered individual  8"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C8-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial8_ { get; set; }

        [DisplayOrder(206), PrintOrder(0), ImportExportColumnName("25 Last name of covered individual  8"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C8-Last Name"), MaxLength(40)]
        string Covered_LastName8_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 207, and its print name is C-TIN 8.
        /// </summary>
        [DisplayOrder(207), PrintOrder(0), ImportExportColumnName("25 SSN of covered individual 8"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 8"), MaxLength(11)]
        string Covered_SSN_TIN8_ { get; set; }

        [DisplayOrder(208), PrintOrder(0), ImportExportColumnName("25 DOB (if SSN or other TIN is not available) of covered individual 8"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 8")]
        DateTime? Covered_DOB8_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 209 = 204 + 5.
        /// </summary>
        [DisplayOrder(209), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 8")]
        bool? Covered_all_12_months8_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 210 = 204 + 6.
        /// </summary>
        [DisplayOrder(210), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 8")]
        bool? Jan8_ { get; set; }

        [DisplayOrder(211), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 8")]
        bool? Feb8_ { get; set; }

        [DisplayOrder(212), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 8")]
        bool? Mar8_ { get; set; }

        [DisplayOrder(213), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 8")]
        bool? Apr8_ { get; set; }

        [DisplayOrder(214), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 8")]
        bool? May8_ { get; set; }

        [DisplayOrder(215), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 8")]
        bool? Jun8_ { get; set; }

        [DisplayOrder(216), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 8")]
        bool? Jul8_ { get; set; }


        [DisplayOrder(217), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 8")]
        bool? Aug8_ { get; set; }

        [DisplayOrder(218), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 8")]
        bool? Sep8_ { get; set; }


        [DisplayOrder(219), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 8")]
        bool? Oct8_ { get; set; }

        [DisplayOrder(220), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 8")]
        bool? Nov8_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 221 = 204 + 17. Block 9 starts at 222.
        /// </summary>
        [DisplayOrder(221), PrintOrder(0), ImportExportColumnName("25 Covered individual 8 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 8")]
        bool? Dec8_ { get; set; }

        //Covered Individual 9
        [DisplayOrder(222), PrintOrder(0), ImportExportColumnName("26 First name of covered individual  9"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C9-First Name"), MaxLength(40)]
        string Covered_FirstName9_ { get; set; }

        /// <summary>
        /// Block 9 starts at 78 + 18 × 8 = 222, so this middle initial sits at 223, and the header
        /// number is 26.
        /// </summary>
        [DisplayOrder(223), PrintOrder(0), ImportExportColumnName("26 Middle initial of covered individual  9"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C9-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial9_ { get; set; }

        [DisplayOrder(224), PrintOrder(0), ImportExportColumnName("26 Last name of covered individual  9"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C9-Last Name"), MaxLength(40)]
        string Covered_LastName9_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 225, and its print name is C-TIN 9.
        /// </summary>
        [DisplayOrder(225), PrintOrder(0), ImportExportColumnName("26 SSN of covered individual 9"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 9"), MaxLength(11)]
        string Covered_SSN_TIN9_ { get; set; }

        [DisplayOrder(226), PrintOrder(0), ImportExportColumnName("26 DOB (if SSN or other TIN is not available) of covered individual 9"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 9")]
        DateTime? Covered_DOB9_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 227 = 222 + 5.
        /// </summary>
        [DisplayOrder(227), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 9")]
        bool? Covered_all_12_months9_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 228 = 222 + 6.
        /// </summary>
        [DisplayOrder(228), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 9")]
        bool? Jan9_ { get; set; }

        [DisplayOrder(229), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 9")]
        bool? Feb9_ { get; set; }

        [DisplayOrder(230), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 9")]
        bool? Mar9_ { get; set; }

        [DisplayOrder(231), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 9")]
        bool? Apr9_ { get; set; }

        [DisplayOrder(232), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 9")]
        bool? May9_ { get; set; }

        [DisplayOrder(233), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 9")]
        bool? Jun9_ { get; set; }

        [DisplayOrder(234), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 9")]
        bool? Jul9_ { get; set; }

        [DisplayOrder(235), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 9")]
        bool? Aug9_ { get; set; }

        [DisplayOrder(236), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 9")]
        bool? Sep9_ { get; set; }

        [DisplayOrder(237), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 9")]
        bool? Oct9_ { get; set; }

        [DisplayOrder(238), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 9")]
        bool? Nov9_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 239 = 222 + 17, which ends block 9.
        /// </summary>
        [DisplayOrder(239), PrintOrder(0), ImportExportColumnName("26 Covered individual 9 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 9")]
        bool? Dec9_ { get; set; }

        //Covered Individual 10
        [DisplayOrder(240), PrintOrder(0), ImportExportColumnName("27 First name of covered individual  10"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C10-First Name"), MaxLength(40)]
        string Covered_FirstName10_ { get; set; }

        /// <summary>
        /// Block 10 starts at 78 + 18 × 9 = 240, so this middle initial sits at 241, and the header
        /// number is 27. From here the block numbers have two digits, so the name print prefixes
        /// grow to C10-, and the property suffixes become 10_.
        /// </summary>
        [DisplayOrder(241), PrintOrder(0), ImportExportColumnName("27 Middle initial of covered individual  10"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C10-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial10_ { get; set; }

        [DisplayOrder(242), PrintOrder(0), ImportExportColumnName("27 Last name of covered individual  10"), ImportExportExampleData(""), SbaPrintColumnName("C10-Last Name"), MaxLength(40)]
        string Covered_LastName10_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 243, and its print name is C-TIN 10.
        /// </summary>
        [DisplayOrder(243), PrintOrder(0), ImportExportColumnName("27 SSN of covered individual 10"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 10"), MaxLength(11)]
        string Covered_SSN_TIN10_ { get; set; }

        [DisplayOrder(244), PrintOrder(0), ImportExportColumnName("27 DOB (if SSN or other TIN is not available) of covered individual 10"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 10")]
        DateTime? Covered_DOB10_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 245 = 240 + 5.
        /// </summary>
        [DisplayOrder(245), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 10")]
        bool? Covered_all_12_months10_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 246 = 240 + 6.
        /// </summary>
        [DisplayOrder(246), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 10")]
        bool? Jan10_ { get; set; }


        [DisplayOrder(247), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 10")]
        bool? Feb10_ { get; set; }

        [DisplayOrder(248), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 10")]
        bool? Mar10_ { get; set; }


        [DisplayOrder(249), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 10")]
        bool? Apr10_ { get; set; }

        [DisplayOrder(250), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 10")]
        bool? May10_ { get; set; }

        [DisplayOrder(251), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 10")]
        bool? Jun10_ { get; set; }

        [DisplayOrder(252), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 10")]
        bool? Jul10_ { get; set; }

        [DisplayOrder(253), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 10")]
        bool? Aug10_ { get; set; }

        [DisplayOrder(254), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 10")]
        bool? Sep10_ { get; set; }

        [DisplayOrder(255), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 10")]
        bool? Oct10_ { get; set; }

        [DisplayOrder(256), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 10")]
        bool? Nov10_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 257 = 240 + 17. Block 11 starts at 258.
        /// </summary>
        [DisplayOrder(257), PrintOrder(0), ImportExportColumnName("27 Covered individual 10 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 10")]
        bool? Dec10_ { get; set; }

        //Covered Individual 11
        [DisplayOrder(258), PrintOrder(0), ImportExportColumnName("28 First name of covered individual  11"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C11-First Name"), MaxLength(40)]
        string Covered_FirstName11_ { get; set; }

        /// <summary>
        /// Block 11 starts at 78 + 18 × 10 = 258, so this middle initial sits at 259, and the
        /// header number is 28.
        /// </summary>
        [DisplayOrder(259), PrintOrder(0), ImportExportColumnName("28 Middle initial of covered individual  11"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C11-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial11_ { get; set; }

        [DisplayOrder(260), PrintOrder(0), ImportExportColumnName("28 Last name of covered individual  11"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C11-Last Name"), MaxLength(40)]
        string Covered_LastName11_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 261, and its print name is C-TIN 11.
        /// </summary>
        [DisplayOrder(261), PrintOrder(0), ImportExportColumnName("28 SSN of covered individual 11"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 11"), MaxLength(11)]
        string Covered_SSN_TIN11_ { get; set; }

        [DisplayOrder(262), PrintOrder(0), ImportExportColumnName("28 DOB (if SSN or other TIN is not available) of covered individual 11"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 11")]
        DateTime? Covered_DOB11_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 263 = 258 + 5.
        /// </summary>
        [DisplayOrder(263), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 11")]
        bool? Covered_all_12_months11_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 264 = 258 + 6.
        /// </summary>
        [DisplayOrder(264), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 11")]
        bool? Jan11_ { get; set; }

        [DisplayOrder(265), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 11")]
        bool? Feb11_ { get; set; }

        [DisplayOrder(266), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 11")]
        bool? Mar11_ { get; set; }

        [DisplayOrder(267), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 11")]
        bool? Apr11_ { get; set; }

        [DisplayOrder(268), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 11")]
        bool? May11_ { get; set; }


        [DisplayOrder(269), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 11")]
        bool? Jun11_ { get; set; }

        [DisplayOrder(270), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 11")]
        bool? Jul11_ { get; set; }

        [DisplayOrder(271), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 11")]
        bool? Aug11_ { get; set; }

        [DisplayOrder(272), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 11")]
        bool? Sep11_ { get; set; }

        [DisplayOrder(273), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 11")]
        bool? Oct11_ { get; set; }

        [DisplayOrder(274), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 11")]
        bool? Nov11_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 275 = 258 + 17, which ends block 11.
        /// </summary>
        [DisplayOrder(275), PrintOrder(0), ImportExportColumnName("28 Covered individual 11 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 11")]
        bool? Dec11_ { get; set; }

        //Covered Individual 12
        [DisplayOrder(276), PrintOrder(0), ImportExportColumnName("29 First name of covered individual  12"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C12-First Name"), MaxLength(40)]
        string Covered_FirstName12_ { get; set; }

        /// <summary>
        /// Block 12 starts at 78 + 18 × 11 = 276, so this middle initial sits at 277, and the
        /// header number is 29.
        /// </summary>
        [DisplayOrder(277), PrintOrder(0), ImportExportColumnName("29 Middle initial of covered individual  12"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C12-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial12_ { get; set; }

        [DisplayOrder(278), PrintOrder(0), ImportExportColumnName("29 Last name of covered individual  12"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C12-Last Name"), MaxLength(40)]
        string Covered_LastName12_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 279, and its print name is C-TIN 12.
        /// </summary>
        [DisplayOrder(279), PrintOrder(0), ImportExportColumnName("29 SSN of covered individual 12"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 12"), MaxLength(11)]
        string Covered_SSN_TIN12_ { get; set; }

        [DisplayOrder(280), PrintOrder(0), ImportExportColumnName("29 DOB (if SSN or other TIN is not available) of covered individual 12"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 12")]
        DateTime? Covered_DOB12_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 281 = 276 + 5.
        /// </summary>
        [DisplayOrder(281), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 12")]
        bool? Covered_all_12_months12_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 282 = 276 + 6.
        /// </summary>
        [DisplayOrder(282), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 12")]
        bool? Jan12_ { get; set; }

        [DisplayOrder(283), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 12")]
        bool? Feb12_ { get; set; }

        [DisplayOrder(284), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 12")]
        bool? Mar12_ { get; set; }

        [DisplayOrder(285), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 12")]
        bool? Apr12_ { get; set; }

        [DisplayOrder(286), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 12")]
        bool? May12_ { get; set; }

        [DisplayOrder(287), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 12")]
        bool? Jun12_ { get; set; }

        [DisplayOrder(288), PrintOrder(0), ImportExportColumnName("Covered Individual 12 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 12")]
        bool? Jul12_ { get; set; }

        [DisplayOrder(289), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 12")]
        bool? Aug12_ { get; set; }

        [DisplayOrder(290), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 12")]
        bool? Sep12_ { get; set; }

        [DisplayOrder(291), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 12")]
        bool? Oct12_ { get; set; }

        [DisplayOrder(292), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 12")]
        bool? Nov12_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 293 = 276 + 17. Block 13 starts at 294.
        /// </summary>
        [DisplayOrder(293), PrintOrder(0), ImportExportColumnName("29 Covered individual 12 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 12")]
        bool? Dec12_ { get; set; }

        //Covered Individual 13
        [DisplayOrder(294), PrintOrder(0), ImportExportColumnName("30 First name of covered individual  13"), ImportExportExampleData("Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes ('). Only enter Covered Individual if Employer is Self-Insured and Employer Provided Self Insured has TRUE entered, otherwise leave blank."), SbaPrintColumnName("C13-First Name"), MaxLength(40)]
        string Covered_FirstName13_ { get; set; }

        /// <summary>
        /// Block 13 starts at 78 + 18 × 12 = 294, so this middle initial sits at 295, and the
        /// header number is 30. This is the last block: the record has fixed members for thirteen
        /// covered individuals, so a fourteenth has no place in it.
        /// </summary>
        [DisplayOrder(295), PrintOrder(0), ImportExportColumnName("30 Middle initial of covered individual  13"), ImportExportExampleData("Middle Initial may only contain one A-Z character."), SbaPrintColumnName("C13-Middle Initial"), MaxLength(1)]
        string Covered_MiddleInitial13_ { get; set; }

        [DisplayOrder(296), PrintOrder(0), ImportExportColumnName("30 Last name of covered individual  13"), ImportExportExampleData("Last Name may only contain A-Z, 0-9, hyphens (-), ampersand (&), period (.). comma (,) and apostrophes (')"), SbaPrintColumnName("C13-Last Name"), MaxLength(40)]
        string Covered_LastName13_ { get; set; }

        /// <summary>
        /// The SSN sits at slot 297, and its print name is C-TIN 13.
        /// </summary>
        [DisplayOrder(297), PrintOrder(0), ImportExportColumnName("30 SSN of covered individual 13"), ImportExportExampleData("Only enter Covered Individual SSN if employer is Self-Insured and Employer Provided Self Insured is TRUE. SSN must be 9 numeric digits and include hypen(s). Format as an SSN XXX-XX-XXXX."), SbaPrintColumnName("C-TIN 13"), MaxLength(11)]
        string Covered_SSN_TIN13_ { get; set; }

        [DisplayOrder(298), PrintOrder(0), ImportExportColumnName("30 DOB (if SSN or other TIN is not available) of covered individual 13"), ImportExportExampleData("Only enter covered individual date of birth if SSN not provided and employer is Self-Insured and Employer Provided Self Insured marked TRUE. Format Date of birth as MM/DD/YYYY."), SbaPrintColumnName("C-DOB 13")]
        DateTime? Covered_DOB13_ { get; set; }

        /// <summary>
        /// The all-12 flag sits at slot 299 = 294 + 5.
        /// </summary>
        [DisplayOrder(299), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 all 12 months"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-All12 13")]
        bool? Covered_all_12_months13_ { get; set; }

        /// <summary>
        /// The January flag sits at slot 300 = 294 + 6.
        /// </summary>
        [DisplayOrder(300), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Jan"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jan 13")]
        bool? Jan13_ { get; set; }

        [DisplayOrder(301), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Feb"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Feb 13")]
        bool? Feb13_ { get; set; }

        [DisplayOrder(302), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Mar"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Mar 13")]
        bool? Mar13_ { get; set; }

        [DisplayOrder(303), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Apr"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Apr 13")]
        bool? Apr13_ { get; set; }

        [DisplayOrder(304), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 May"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-May 13")]
        bool? May13_ { get; set; }

        [DisplayOrder(305), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 June"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jun 13")]
        bool? Jun13_ { get; set; }

        [DisplayOrder(306), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 July"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Jul 13")]
        bool? Jul13_ { get; set; }

        [DisplayOrder(307), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Aug"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Aug 13")]
        bool? Aug13_ { get; set; }

        [DisplayOrder(308), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Sept"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Sep 13")]
        bool? Sep13_ { get; set; }

        [DisplayOrder(309), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Oct"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Oct 13")]
        bool? Oct13_ { get; set; }

        [DisplayOrder(310), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Nov"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Nov 13")]
        bool? Nov13_ { get; set; }

        /// <summary>
        /// The December flag sits at slot 311 = 78 + 18 × 13 − 1, the last covered-individual
        /// member. The next slot, 312, is the void checkbox.
        /// </summary>
        [DisplayOrder(311), PrintOrder(0), ImportExportColumnName("30 Covered individual 13 Dec"), ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE."), SbaPrintColumnName("C-Dec 13")]
        bool? Dec13_ { get; set; }


        /// <summary>
        /// This checkbox sits at slot 312, with print name Void CB. As a bool? it can hold no value
        /// as well as true or false.
        /// </summary>
        [DisplayOrder(312), PrintOrder(0), ImportExportColumnName("Void"), ImportExportExampleData(""), SbaPrintColumnName("Void CB")]
        bool? Void_ { get; set; }


        /// <summary>
        /// This checkbox sits at slot 313. Its example text says true marks a corrected form and
        /// blank counts as false, but the bool? type itself keeps null distinct from false.
        /// </summary>
        [DisplayOrder(313), PrintOrder(0), ImportExportColumnName("Corrected"), ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1095-C form for this stayer. Blank=FALSE"), SbaPrintColumnName("Corrected CB")]
        bool? Corrected_ { get; set; }

        // For the PDF Printing:
        // The next blanks are just for printing
        [DisplayOrder(314), PrintOrder(0), ImportExportColumnName("Ale City State Country Zip"), ImportExportExampleData(""), Required, MaxLength(60)]
        string ALE_city_state_country_zip_ { get; }

        /// <summary>
        /// The member has a getter only, so code that holds the record through this interface can
        /// read the value but never assign it, and the implementing type must produce it. It is
        /// Required with a declared maximum of 60 and has no print column name attribute.
        /// </summary>
        [DisplayOrder(315), PrintOrder(0), ImportExportColumnName("Employee First Middle Last"), ImportExportExampleData(""), Required, MaxLength(60)]
        string Employee_First_Middle_Last_ { get; }
        /// <summary>
        /// The declared maximum of 500 ties with the employer combined address for the largest
        /// limit in the interface. Like the other combined members, this one is get-only and
        /// Required.
        /// </summary>
        [DisplayOrder(316), PrintOrder(0), ImportExportColumnName("Employee Combined Address"), ImportExportExampleData(""), Required, MaxLength(500)]
        string Employee_combined_address_ { get; }

        /// <summary>
        /// This member has the same shape as the employee combined address: get-only, Required,
        /// with a declared maximum of 500. A Required member that cannot be set through the
        /// interface can only be filled by how the implementer computes or stores it.
        /// </summary>
        [DisplayOrder(317), PrintOrder(0), ImportExportColumnName("Employer Combined Address"), ImportExportExampleData(""), Required, MaxLength(500)]
        string Employer_combined_address_ { get; }

        /// <summary>
        /// This is the counterpart of the employer city, state, country and ZIP value at slot 314:
        /// get-only, Required, with a declared maximum of 60. Its DisplayOrder of 318 is the
        /// highest in the interface.
        /// </summary>
        [DisplayOrder(318), PrintOrder(0), ImportExportColumnName("Employee City State Country Zip"), ImportExportExampleData(""), Required, MaxLength(60)]
        string Employee_city_state_country_zip_ { get; }


        #endregion
        #region Concrete Methods
        /// <summary>
        /// This is the only method. It takes no arguments and returns a List&lt;string&gt;, so
        /// callers receive a list they can change. Each implementer decides its contents and
        /// whether it can be null or empty.
        /// </summary>
        List<string> StateFilingList();
        #endregion
        #region Enumerations
        #endregion
    }
}
