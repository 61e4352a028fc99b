/*
 * Declares, as an interface with no logic, the fields of one 2022 1095-B record: an issuer group,
 * a responsible-individual group, an employer section, eighteen identical covered-individual
 * blocks, correction and void flags, and six get-only text members. Each property pairs a typed
 * value with attributes that carry its column header, example or rule text, an optional length
 * cap, Required and ForceUppercase marks, and a DisplayOrder number. Those numbers run without
 * gaps from 2 to 366 in declaration order, so a field inserted mid-list keeps the run gapless only
 * if every later number shifts by one. Month boxes and flags are bool? and dates DateTime?, so
 * null is a state apart from false or a date. An implementing type owns all storage and must
 * produce the six get-only values and the list from StateFilingList.
 */
using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The type-level attributes fix the year at 2022 and the form type at "1095-B" for the whole
    /// record, and give the interface its own DisplayOrder of 31. That value is separate from the 2
    /// to 366 sequence on the properties, so renumbering properties never touches it. Extending IId
    /// adds that interface's members to every implementer on top of the ones declared here.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1095-B")]
    [ImportExportTitle("1095-B")]
    [DisplayOrder(31)]
    public interface I_1095_B : IId
    {
		/// <summary>
		/// The only method in the interface; all other members are properties. It takes no
		/// arguments, so an implementer must build the returned List&lt;string&gt; from its own
		/// state. Because List&lt;string&gt; is mutable, a caller can add or remove items in
		/// whatever instance it receives, and whether that affects the implementer depends on
		/// whether a fresh list is returned on each call.
		/// </summary>
		List<string> StateFilingList();

        #region Data Dictionary

        /// <summary>
        /// Get-only with no setter, so the interface gives no way to assign it and its value is
        /// whatever the implementing type returns; import code working through this interface
        /// cannot set it. It opens the sequence at DisplayOrder 2, and no member here uses 1.
        /// Unlike the issuer fields that follow, it has no IPayer key, no SbaPrintColumnName and an
        /// empty example string, and its MaxLength(500) matches the other combined-address members
        /// further down.
        /// </summary>
        [ImportExportColumnName("Combined Employer Address")]
        [ImportExportExampleData("")]
        [MaxLength(500)]
        [DisplayOrder(2), PrintOrder]
        string Combined_Employer_Address_ { get; }

        /// <summary>
        /// First of the issuer group, at DisplayOrder 3. The IPayer string is the only link this
        /// interface gives between the property and a payer field name, so renaming the C# property
        /// leaves that link intact while editing the string changes it. The example text's
        /// XX-XXXXXXX pattern is 10 characters, 9 digits plus one hyphen, which fits within
        /// MaxLength(11); the bare 9-digit form fits as well.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("17 Issuer 's Employer identification number (EIN)")]
        [ImportExportExampleData("Part III Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
        [SbaPrintColumnName("I-TIN")]
        [Required]
        [MaxLength(11)]
        [DisplayOrder(3), PrintOrder]
        string Issuer_EIN_
        {
            get;
            set;
        }

        /// <summary>
        /// Keyed IPayer("Name") and marked Required. The header keeps the form's box number, 16,
        /// ahead of the label, the same pattern the issuer headers use for boxes 16 to 22, so the
        /// number in the header, not the declaration order, tells which box a column belongs to:
        /// here name (16) comes after the EIN (17).
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("16 Issuer's  name")]
        [ImportExportExampleData("Part III Employer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("I-Name 1")]
        [Required]
        [MaxLength(250)]
        [DisplayOrder(4), PrintOrder]
        string Issuer_Name_
        {
            get;
            set;
        }

        /// <summary>
        /// Required, with key "StreetAddress". Its header "19 Street address 1" pairs with the next
        /// property's "19 Street address 2"; both use box 19 and differ only in the trailing digit
        /// of the header text, so editing either header must keep the two strings distinct.
        /// </summary>
        [IPayer("StreetAddress")]
        [ImportExportColumnName("19 Street address 1")]
        [ImportExportExampleData("Part III Employer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("I-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        [DisplayOrder(5), PrintOrder]
        string Issuer_Address_ 
        {
            get; 
            set;
        }

        /// <summary>
        /// The issuer's only address line without a Required mark. Its key "StreetAddress2" is the
        /// same string the responsible individual's second address line uses under IRecipient, so
        /// the attribute type, IPayer or IRecipient, is what separates the two.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("19 Street address 2")]
        [ImportExportExampleData("Part III Employer's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("I-Addr Line 2")]
        [MaxLength(250)]
        [DisplayOrder(6), PrintOrder]
        string Issuer_Address2_ 
        {
            get; 
            set;
        }

        /// <summary>
        /// Required with MaxLength(60). The example text bars dashes, slashes, periods and commas
        /// in the city, a rule carried only in that text; no attribute on this property expresses
        /// it.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("20 City or town")]
        [ImportExportExampleData("Part III Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("I-City")]
        [Required]
        [MaxLength(60)]
        [DisplayOrder(7), PrintOrder]
        string Issuer_City_town_ 
        {
            get; 
            set;
        }

        /// <summary>
        /// Marked Required and ForceUppercase with MaxLength(25). A two-letter code, as the example
        /// text asks for, uses 2 of the 25 characters, so the cap itself does not enforce the
        /// two-letter rule.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("21 State or province")]
        [ImportExportExampleData("Part III Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("I-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        [DisplayOrder(8), PrintOrder]
        string Issuer_State_province_ 
        {
            get; 
            set;
        }

		/// <summary>
		/// Required, ForceUppercase, MaxLength(15). This header and the ZIP header that follows
		/// both begin with box number 22, so the number alone does not pick out one column; only
		/// the full header strings differ.
		/// </summary>
		[IPayer("Country")]
		[ImportExportColumnName("22 Country")]
		[ImportExportExampleData("Part III Employer's Country code must be US. Please enter US in the field below.")]
		[SbaPrintColumnName("I-Country")]
		[Required]
		[ForceUppercase]
		[MaxLength(15)]
		[DisplayOrder(9), PrintOrder]
		string Issuer_Country_code_ 
        {
            get; 
            set;
        }

        /// <summary>
        /// A 9-digit code with its optional hyphen is 10 characters (5 + 1 + 4), inside
        /// MaxLength(15). There is no ForceUppercase mark here, unlike the state and country above,
        /// so letters in a foreign postal code are declared without case folding.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("22 ZIP or foreign postal code")]
        [ImportExportExampleData("Part III Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("I-Zip")]
        [Required]
        [MaxLength(15)]
        [DisplayOrder(10), PrintOrder]
        string Issuer_Zipcode_ 
        {
            get; 
            set;
        }

        /// <summary>
        /// Ten digits written with hyphens in the usual places, as XXX-XXX-XXXX, come to 12
        /// characters, within MaxLength(25). This phone is marked Required, while the responsible
        /// individual's phone further down carries no Required mark and no print column name.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("18 Telephone no.")]
        [ImportExportExampleData("Part III Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("I-Phone")]
        [Required]
        [MaxLength(25)]
        [DisplayOrder(11), PrintOrder]
        string Issuer_Telephone_
        {
            get;
            set;
        }

        /// <summary>
        /// Written as a one-line auto-property declaration, which in an interface declares the same
        /// get and set accessors as the expanded form above. It is not Required and has no print
        /// column name, and it closes the issuer group at DisplayOrder 12.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [ImportExportExampleData("Part III If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        [DisplayOrder(12), PrintOrder]
        string Issuer_Email_ { get; set; }

        /// <summary>
        /// Start of the responsible-individual group at DisplayOrder 13, keyed with IRecipient
        /// instead of IPayer. It is not marked Required, unlike the last name. MaxLength(11) is
        /// exactly the length of XXX-XX-XXXX, 9 digits plus 2 hyphens; the bare 9-digit form also
        /// fits.
        /// </summary>
        [IRecipient("TinNumber")]
		[ImportExportColumnName("2 Responsible Individual Social Security Number (SSN)")]
		[ImportExportExampleData("Part I Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX.")]
		[SbaPrintColumnName("R-TIN")]
		[MaxLength(11)]
		[DisplayOrder(13), PrintOrder]
		string SSN_TIN_
        {
            get;
            set;
        }

        /// <summary>
        /// Key "FirstName", MaxLength(250), and no Required mark. The last name's example text lets
        /// a one-name entity leave this blank and use only the last-name field, so null or empty
        /// here is a declared possibility.
        /// </summary>
        [IRecipient("FirstName")]
		[ImportExportColumnName("1 Name of responsible individual - First name")]
		[ImportExportExampleData("Part I Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
		[SbaPrintColumnName("R-First Name")]
		[MaxLength(250)]
		[DisplayOrder(14), PrintOrder]
		string First_name_
        {
            get;
            set;
        }

        /// <summary>
        /// Key "MiddleName" with MaxLength(20), a smaller cap than the 250 on the first name; the
        /// print column name is "R-Middle Initial".
        /// </summary>
        [IRecipient("MiddleName")]
		[ImportExportColumnName("1 Name of responsible individual - Middle name")]
		[ImportExportExampleData("Part I Employee's Middle Initial must contain 1 alpha character.")]
		[SbaPrintColumnName("R-Middle Initial")]
		[MaxLength(20)]
		[DisplayOrder(15), PrintOrder]
		string Middle_name_
        {
            get;
            set;
        }

        /// <summary>
        /// The only name part of the responsible individual marked Required, with MaxLength(40).
        /// Its print column name "R-Last Name" keeps the "R-" prefix the rest of this group uses.
        /// </summary>
        [IRecipient("LastName")]
		[ImportExportColumnName("1 Name of responsible individual - Last name")]
		[ImportExportExampleData("Part I Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank.")]
		[SbaPrintColumnName("R-Last Name")]
		[Required]
		[MaxLength(40)]
		[DisplayOrder(16), PrintOrder]
		string Last_name_
        {
            get;
            set;
        }

        /// <summary>
        /// Typed DateTime?, so it holds a date value or null rather than text; the MM/DD/YYYY
        /// wording in the example attribute describes the column text, not the stored value, and no
        /// MaxLength is declared. It has no IRecipient key, one of two responsible-individual
        /// properties without one, the other being the suffix.
        /// </summary>
        [ImportExportColumnName("3 Responsible Individual Date of birth (If SSN or other TIN is not available)")]
        [ImportExportExampleData("Part I Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("R-DOB")]
        [DisplayOrder(17), PrintOrder]
        DateTime? Date_of_birth_
        {
            get;
            set;
        }

        /// <summary>
        /// No IRecipient key and no print column name; MaxLength(25). The example text speaks of a
        /// four-character maximum, which only that text states.
        /// </summary>
        [ImportExportColumnName("Responsible Individual's suffix")]
		[ImportExportExampleData("Part I Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[MaxLength(25)]
		[DisplayOrder(18), PrintOrder]
		string Suffix_
        {
            get;
            set;
        }

        /// <summary>
        /// The key here is "StreetAddress1", while the matching issuer property uses
        /// "StreetAddress"; each key string stands on its own, so a change to one does not carry
        /// over to the other.
        /// </summary>
        [IRecipient("StreetAddress1")]
		[ImportExportColumnName("4 Street address 1 (including apartment no.)")]
		[ImportExportExampleData("Part I Employee's Address 1 must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("R- Addr Line 1")]
		[Required]
		[MaxLength(250)]
		[DisplayOrder(19), PrintOrder]
		string Responsible_Address_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(40) and not Required; the issuer's second address line allows 250, so the two
        /// groups carry different caps for lines in the same position.
        /// </summary>
        [IRecipient("StreetAddress2")]
		[ImportExportColumnName("4 Street address 2")]
		[ImportExportExampleData("Part I Employee's Address 2 may contain between 1 and 40 characters.")]
		[SbaPrintColumnName("R-Addr Line 2")]
		[MaxLength(40)]
		[DisplayOrder(20), PrintOrder]
		string Responsible_Address_2_
        {
            get;
            set;
        }

        /// <summary>
        /// Required, MaxLength(60), key "City", the same key string the issuer city uses;
        /// IRecipient versus IPayer is what keeps the two apart.
        /// </summary>
        [IRecipient("City")]
		[ImportExportColumnName("5 City or town")]
		[ImportExportExampleData("Part I Employee's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[SbaPrintColumnName("R-City")]
		[Required]
		[MaxLength(60)]
		[DisplayOrder(21), PrintOrder]
		string Responsible_City_town_
        {
            get;
            set;
        }

        /// <summary>
        /// Required and ForceUppercase with MaxLength(17), a different cap from the 25 on the
        /// issuer state.
        /// </summary>
        [IRecipient("State")]
		[ImportExportColumnName("6 State or province")]
		[ImportExportExampleData("Part I Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
		[SbaPrintColumnName("R-State")]
		[Required]
		[ForceUppercase]
		[MaxLength(17)]
		[DisplayOrder(22), PrintOrder]
		string Responsible_State_province_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(100) with Required and ForceUppercase. Header box number 7 is shared with the
        /// ZIP header that follows, so only the full header text separates the two columns.
        /// </summary>
        [IRecipient("Country")]
		[ImportExportColumnName("7 Country")]
		[ImportExportExampleData("Part I Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
		[SbaPrintColumnName("R-Country")]
		[Required]
		[ForceUppercase]
		[MaxLength(100)]
		[DisplayOrder(23), PrintOrder]
		string Responsible_Country_code_
        {
            get;
            set;
        }

        /// <summary>
        /// Box 7 again in the header. MaxLength(15) leaves room for the 10-character ZIP+4 form
        /// with its hyphen.
        /// </summary>
        [IRecipient("PostalCode")]
		[ImportExportColumnName("7 ZIP or foreign postal code")]
		[ImportExportExampleData("Part I Employee's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[SbaPrintColumnName("R-Zip")]
		[Required]
		[MaxLength(15)]
		[DisplayOrder(24), PrintOrder]
		string Responsible_Zipcode_
        {
            get;
            set;
        }

        /// <summary>
        /// Its header has no box number, unlike the rest of this group, and the property carries no
        /// Required mark and no print column name; DisplayOrder 25.
        /// </summary>
        [IRecipient("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[MaxLength(25)]
		[DisplayOrder(25), PrintOrder]
		string Responsible_Phone_
        {
            get;
            set;
        }

        /// <summary>
        /// Shares the header text "Email" with Issuer_Email_; only the property names and
        /// DisplayOrder values, 12 and 26, differ, so anything matching columns by header text
        /// alone cannot tell the two apart.
        /// </summary>
        [IRecipient("Email")]
		[ImportExportColumnName("Email")]
		[ImportExportExampleData("If an employee email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
		[MaxLength(250)]
		[DisplayOrder(26), PrintOrder]
		string Responsible_Email_
        {
            get;
            set;
        }

        /// <summary>
        /// Required and ForceUppercase with MaxLength(60). The example text lists single letters A
        /// to G, so a lower-case entry such as "b" is marked for upper-casing. The same text says
        /// code B for self-insured coverage skips Part II, and the employer properties that follow
        /// carry no Required mark.
        /// </summary>
        [ImportExportColumnName("8 Enter letter identifying Origin of the Health Coverage")]
		[ImportExportExampleData("Part I Origin of the Health Coverage is one of the following: A, B, C, D, E, F and G. Insurance companies entering codes A or B on line 8 will complete Part II. Employers reporting self-insured group health plan coverage on Form 1095-B, except for an individual coverage HRA, enter code B on line 8, but don't complete Part II. If you entered code B for self-insured coverage, skip Part II and go to Part III.")]
		[SbaPrintColumnName("Policy Origin")]
		[Required]
		[ForceUppercase]
		[MaxLength(60)]
		[DisplayOrder(27), PrintOrder]
		string Origin_health_cover_
        {
            get;
            set;
        }


        /// <summary>
        /// Opens the employer section at DisplayOrder 28. None of its eight properties is marked
        /// Required, and none has an IPayer or IRecipient key; their print column names all use the
        /// "P-" prefix.
        /// </summary>
        [ImportExportColumnName("10 Employer name")]
		[ImportExportExampleData("Part II Employer's First Name is a required field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("P-Name 1")]
		[MaxLength(40)]
		[DisplayOrder(28), PrintOrder]
		string Employer_Name_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(10) exactly fits XX-XXXXXXX (2 + 1 + 7), one less than the issuer EIN's cap of
        /// 11. The header has two spaces after the box number 11, and the string keeps them
        /// verbatim.
        /// </summary>
        [ImportExportColumnName("11  Employer Identification number (EIN)")]
		[ImportExportExampleData("Part II Employer Identification Number must be 9 numeric digits and include hypen(s).  Format as XX-XXXXXXX.")]
		[SbaPrintColumnName("P-TIN")]
		[MaxLength(10)]
		[DisplayOrder(29), PrintOrder]
		string Employer_ID_EIN_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(40) here against 250 on the second address line that follows; caps are set per
        /// property, not per section.
        /// </summary>
        [ImportExportColumnName("12 Employer street address Line 1")]
		[ImportExportExampleData("Part II Employer Address is a required field and must contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Addr Line 1")]
		[MaxLength(40)]
		[DisplayOrder(30), PrintOrder]
		string Employer_Address_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(250) and no Required mark, DisplayOrder 31.
        /// </summary>
        [ImportExportColumnName("12 Employer street address Line 2")]
		[ImportExportExampleData("Part II Employer Address Line 2 can contain between 1 and 40 characters.")]
		[SbaPrintColumnName("P-Addr Line 2")]
		[MaxLength(250)]
		[DisplayOrder(31), PrintOrder]
		string Employer_Address_2_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(40), smaller than the 60 allowed on the issuer and responsible cities.
        /// </summary>
        [ImportExportColumnName("13 Employer City or town")]
		[ImportExportExampleData("Part II Employer City is a required field and must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[SbaPrintColumnName("P-City")]
		[MaxLength(40)]
		[DisplayOrder(32), PrintOrder]
		string Employer_City_town_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(2) with ForceUppercase: a two-letter code fills the cap exactly, so "ca" and
        /// "CA" are both 2 characters and differ only in case.
        /// </summary>
        [ImportExportColumnName("14 Employer State or province")]
		[ImportExportExampleData("Part II Employer State is a required field and must contain only 2 alpha characters.")]
		[SbaPrintColumnName("P-State")]
		[ForceUppercase]
		[MaxLength(2)]
		[DisplayOrder(33), PrintOrder]
		string Employer_State_province_
        {
            get;
            set;
        }

        /// <summary>
        /// Also MaxLength(2) with ForceUppercase. The example string escapes its inner quotes with
        /// backslashes, which the compiler turns into plain quote characters in the stored text.
        /// </summary>
        [ImportExportColumnName("15 Employer Country")]
		[ImportExportExampleData("Part II Employee's Country must contain only 2 alpha characters. Acceptable country codes are listed on the tab \"Country Codes.\"")]
		[SbaPrintColumnName("P-Country")]
		[ForceUppercase]
		[MaxLength(2)]
		[DisplayOrder(34), PrintOrder]
		string Employer_Country_code_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(10) fits 12345-6789 exactly: 5 digits, a hyphen and 4 digits. This closes the
        /// employer section at DisplayOrder 35, leaving 36 for the first covered individual.
        /// </summary>
        [ImportExportColumnName("15 Employer ZIP or foreign postal code")]
		[ImportExportExampleData("Part II Employer ZIP is a required field and must only contain 5 or 9 numeric characters including a hyphen (-).")]
		[SbaPrintColumnName("P-Zip")]
		[MaxLength(10)]
		[DisplayOrder(35), PrintOrder]
		string Employer_ZIP_code_
        {
            get;
            set;
        }

        /// <summary>
        /// Covered individual 1 begins here. Each of the eighteen blocks declares the same 18
        /// properties in the same order (first, middle and last name, TIN, date of birth,
        /// all-12-months, then Jan to Dec), so block n starts at DisplayOrder 36 + 18 × (n − 1);
        /// for n = 1 that is 36, and its Dec box lands on 36 + 17 = 53. Header numbers follow 22 +
        /// n, here 23, with letters a to e for the parts.
        /// </summary>
        [ImportExportColumnName("23a Covered Individual 1 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C1-First Name")]
		[MaxLength(40)]
		[DisplayOrder(36), PrintOrder]
		string Covered_FirstName1_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(40), print name "C1-Middle Initial". Name parts use the "C1-" prefix, while
        /// the TIN, date-of-birth and month columns below use the "C-… 1" form with the block
        /// number at the end.
        /// </summary>
        [ImportExportColumnName("23a Covered Individual 1 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C1-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(37), PrintOrder]
		string Covered_MiddleInitial1_
        {
            get;
            set;
        }

        /// <summary>
        /// None of the covered-individual properties carries Required, in line with the example
        /// text calling the names optional; nothing in the type stops a whole block from being left
        /// null.
        /// </summary>
        [ImportExportColumnName("23a Covered Individual 1 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C1-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(38), PrintOrder]
		string Covered_LastName1_
        {
            get;
            set;
        }

        /// <summary>
        /// Header part b. MaxLength(11) equals the 11 characters of XXX-XX-XXXX; a value written as
        /// 9 bare digits also fits.
        /// </summary>
        [ImportExportColumnName("23b Covered Individual 1 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 1")]
		[MaxLength(11)]
		[DisplayOrder(39), PrintOrder]
		string Covered_SSN_TIN1_
        {
            get;
            set;
        }

        /// <summary>
        /// Part c, DateTime? with no MaxLength. The header links it to a missing TIN, but the types
        /// do not: TIN and date of birth are independent, and both, either or neither may be set.
        /// </summary>
        [ImportExportColumnName("23c Covered Individual 1 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 1")]
        [DisplayOrder(40), PrintOrder]
        DateTime? Covered_DOB1_
        {
            get;
            set;
		} 

        /// <summary>
        /// Part d. bool? keeps three states: true, false and null. The example text maps blank to
        /// FALSE, but null and false stay distinct at the type level. The twelve month properties
        /// after it are separate members, so nothing declared here keeps this box and the months
        /// consistent.
        /// </summary>
        [ImportExportColumnName("23d Covered Individual 1 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 1")]
		[DisplayOrder(41), PrintOrder]
		bool? Covered_all_12_months1_
        {
            get;
            set;
        }

        /// <summary>
        /// Months Jan to Dec take DisplayOrder 42 to 53 in calendar order; the month name is the
        /// only difference between their headers, print names ("C-Jan 1" to "C-Dec 1") and property
        /// names (Jan1_ to Dec1_).
        /// </summary>
        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 1")]
		[DisplayOrder(42), PrintOrder]
		bool? Jan1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 1")]
		[DisplayOrder(43), PrintOrder]
		bool? Feb1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 1")]
		[DisplayOrder(44), PrintOrder]
		bool? Mar1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 1")]
		[DisplayOrder(45), PrintOrder]
		bool? Apr1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 1")]
		[DisplayOrder(46), PrintOrder]
		bool? May1_
        {
            get;
            set;
        }

        /// <summary>
        /// Month m of block n sits at 36 + 18 × (n − 1) + 5 + m; for June of block 1 that is 36 + 5
        /// + 6 = 47, the value declared here.
        /// </summary>
        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 1")]
		[DisplayOrder(47), PrintOrder]
		bool? Jun1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e  Covered Individual 1 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 1")]
		[DisplayOrder(48), PrintOrder]
		bool? Jul1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 1")]
		[DisplayOrder(49), PrintOrder]
		bool? Aug1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 1")]
		[DisplayOrder(50), PrintOrder]
		bool? Sep1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e  Covered Individual 1 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 1")]
		[DisplayOrder(51), PrintOrder]
		bool? Oct1_
        {
            get;
            set;
        }

        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 1")]
		[DisplayOrder(52), PrintOrder]
		bool? Nov1_
        {
            get;
            set;
        }

        /// <summary>
        /// Last member of block 1, DisplayOrder 53 = 36 + 17; the next declaration resumes at 54
        /// for individual 2.
        /// </summary>
        [ImportExportColumnName("23e Covered Individual 1 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 1")]
		[DisplayOrder(53), PrintOrder]
		bool? Dec1_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 2 starts at 36 + 18 × 1 = 54, header number 24, print prefix "C2-"; the
        /// 18-member layout repeats unchanged from individual 1.
        /// </summary>
        [ImportExportColumnName("24a Covered Individual 2 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C2-First Name")]
		[MaxLength(40)]
		[DisplayOrder(54), PrintOrder]
		string Covered_FirstName2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24a Covered Individual 2 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C2-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(55), PrintOrder]
		string Covered_MiddleInitial2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24a Covered Individual 2 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C2-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(56), PrintOrder]
		string Covered_LastName2_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN for individual 2 at DisplayOrder 57 (54 + 3), print name "C-TIN 2"; MaxLength(11)
        /// matches the hyphenated 11-character form.
        /// </summary>
        [ImportExportColumnName("24b Covered Individual 2 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 2")]
		[MaxLength(11)]
		[DisplayOrder(57), PrintOrder]
		string Covered_SSN_TIN2_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 58 (54 + 4); a nullable date that is set or left null independently of
        /// the TIN above.
        /// </summary>
        [ImportExportColumnName("24c Covered Individual 2 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 2")]
        [DisplayOrder(58), PrintOrder]
        DateTime? Covered_DOB2_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months flag at 59 (54 + 5), placed ahead of the twelve month boxes; each of the
        /// thirteen flags in this block is a separate bool?.
        /// </summary>
        [ImportExportColumnName("24d Covered Individual 2 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 2")]
		[DisplayOrder(59), PrintOrder]
		bool? Covered_all_12_months2_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan2_ at 60; month m of this block is at 54 + 5 + m, so Jun2_ is 65 and Dec2_ is 71.
        /// </summary>
        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 2")]
		[DisplayOrder(60), PrintOrder]
		bool? Jan2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 2")]
		[DisplayOrder(61), PrintOrder]
		bool? Feb2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 2")]
		[DisplayOrder(62), PrintOrder]
		bool? Mar2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 2")]
		[DisplayOrder(63), PrintOrder]
		bool? Apr2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 2")]
		[DisplayOrder(64), PrintOrder]
		bool? May2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 2")]
		[DisplayOrder(65), PrintOrder]
		bool? Jun2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 2")]
		[DisplayOrder(66), PrintOrder]
		bool? Jul2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 2")]
		[DisplayOrder(67), PrintOrder]
		bool? Aug2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 2")]
		[DisplayOrder(68), PrintOrder]
		bool? Sep2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 2")]
		[DisplayOrder(69), PrintOrder]
		bool? Oct2_
        {
            get;
            set;
        }

        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 2")]
		[DisplayOrder(70), PrintOrder]
		bool? Nov2_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec2_ closes block 2 at 71; block 3 then starts at 72.
        /// </summary>
        [ImportExportColumnName("24e Covered Individual 2 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 2")]
		[DisplayOrder(71), PrintOrder]
		bool? Dec2_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 3: 36 + 18 × 2 = 72, header number 25, print prefix "C3-". The header text
        /// for each name part ends in "First name", "Middle initial" or "Last name" after the block
        /// number.
        /// </summary>
        [ImportExportColumnName("25a Covered Individual 3 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C3-First Name")]
		[MaxLength(40)]
		[DisplayOrder(72), PrintOrder]
		string Covered_FirstName3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25a Covered Individual 3 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C3-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(73), PrintOrder]
		string Covered_MiddleInitial3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25a Covered Individual 3 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C3-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(74), PrintOrder]
		string Covered_LastName3_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 75 = 72 + 3, print name "C-TIN 3", same 11-character cap as the other blocks.
        /// </summary>
        [ImportExportColumnName("25b Covered Individual 3 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 3")]
		[MaxLength(11)]
		[DisplayOrder(75), PrintOrder]
		string Covered_SSN_TIN3_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 76; its header has a doubled space after the block number, kept
        /// verbatim in the string.
        /// </summary>
        [ImportExportColumnName("25c Covered Individual 3  DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 3")]
        [DisplayOrder(76), PrintOrder]
        DateTime? Covered_DOB3_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 77 = 72 + 5; true, false and null are all representable, and the month
        /// boxes are not tied to it by the type.
        /// </summary>
        [ImportExportColumnName("25d Covered Individual 3 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 3")]
		[DisplayOrder(77), PrintOrder]
		bool? Covered_all_12_months3_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan3_ at 78; with month m at 72 + 5 + m, Aug3_ is 85 and Dec3_ is 89.
        /// </summary>
        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 3")]
		[DisplayOrder(78), PrintOrder]
		bool? Jan3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 3")]
		[DisplayOrder(79), PrintOrder]
		bool? Feb3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 3")]
		[DisplayOrder(80), PrintOrder]
		bool? Mar3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 3")]
		[DisplayOrder(81), PrintOrder]
		bool? Apr3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 3")]
		[DisplayOrder(82), PrintOrder]
		bool? May3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 3")]
		[DisplayOrder(83), PrintOrder]
		bool? Jun3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 3")]
		[DisplayOrder(84), PrintOrder]
		bool? Jul3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 3")]
		[DisplayOrder(85), PrintOrder]
		bool? Aug3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 3")]
		[DisplayOrder(86), PrintOrder]
		bool? Sep3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 3")]
		[DisplayOrder(87), PrintOrder]
		bool? Oct3_
        {
            get;
            set;
        }

        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 3")]
		[DisplayOrder(88), PrintOrder]
		bool? Nov3_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec3_ ends block 3 at 89 = 72 + 17; individual 4 begins at 90.
        /// </summary>
        [ImportExportColumnName("25e Covered Individual 3 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 3")]
		[DisplayOrder(89), PrintOrder]
		bool? Dec3_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 4 starts at 36 + 18 × 3 = 90, header number 26, print prefix "C4-", with the
        /// same three 40-character name caps as the earlier blocks.
        /// </summary>
        [ImportExportColumnName("26a Covered Individual 4 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C4-First Name")]
		[MaxLength(40)]
		[DisplayOrder(90), PrintOrder]
		string Covered_FirstName4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26a Covered Individual 4 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C4-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(91), PrintOrder]
		string Covered_MiddleInitial4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26a Covered Individual 4 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C4-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(92), PrintOrder]
		string Covered_LastName4_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 93, print name "C-TIN 4"; like every covered-individual TIN here it has no
        /// Required mark.
        /// </summary>
        [ImportExportColumnName("26b Covered Individual 4 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 4")]
		[MaxLength(11)]
		[DisplayOrder(93), PrintOrder]
		string Covered_SSN_TIN4_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 94 = 90 + 4, nullable and without a length cap because it is a date,
        /// not text.
        /// </summary>
        [ImportExportColumnName("26c Covered Individual 4 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 4")]
        [DisplayOrder(94), PrintOrder]
        DateTime? Covered_DOB4_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 95, print name "C-All12 4"; the digit after "All12" in every print name
        /// of this kind is the block number.
        /// </summary>
        [ImportExportColumnName("26d Covered Individual 4 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 4")]
		[DisplayOrder(95), PrintOrder]
		bool? Covered_all_12_months4_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan4_ at 96; month m sits at 90 + 5 + m, so Jul4_ is 102, matching its declaration.
        /// </summary>
        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 4")]
		[DisplayOrder(96), PrintOrder]
		bool? Jan4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 4")]
		[DisplayOrder(97), PrintOrder]
		bool? Feb4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 4")]
		[DisplayOrder(98), PrintOrder]
		bool? Mar4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 4")]
		[DisplayOrder(99), PrintOrder]
		bool? Apr4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 4")]
		[DisplayOrder(100), PrintOrder]
		bool? May4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e  Covered Individual 4 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 4")]
		[DisplayOrder(101), PrintOrder]
		bool? Jun4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 4")]
		[DisplayOrder(102), PrintOrder]
		bool? Jul4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 4")]
		[DisplayOrder(103), PrintOrder]
		bool? Aug4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 4")]
		[DisplayOrder(104), PrintOrder]
		bool? Sep4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 4")]
		[DisplayOrder(105), PrintOrder]
		bool? Oct4_
        {
            get;
            set;
        }

        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 4")]
		[DisplayOrder(106), PrintOrder]
		bool? Nov4_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec4_ at 107 closes block 4; 107 + 1 = 108 starts individual 5.
        /// </summary>
        [ImportExportColumnName("26e Covered Individual 4 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 4")]
		[DisplayOrder(107), PrintOrder]
		bool? Dec4_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 5: 36 + 18 × 4 = 108, header number 27, print prefix "C5-".
        /// </summary>
        [ImportExportColumnName("27a Covered Individual 5 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C5-First Name")]
		[MaxLength(40)]
		[DisplayOrder(108), PrintOrder]
		string Covered_FirstName5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27a Covered Individual 5 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C5-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(109), PrintOrder]
		string Covered_MiddleInitial5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27a Covered Individual 5 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C5-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(110), PrintOrder]
		string Covered_LastName5_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 111 (108 + 3), print name "C-TIN 5".
        /// </summary>
        [ImportExportColumnName("27b Covered Individual 5 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 5")]
		[MaxLength(11)]
		[DisplayOrder(111), PrintOrder]
		string Covered_SSN_TIN5_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 112; DateTime? lets a block carry a TIN, a date, both or neither.
        /// </summary>
        [ImportExportColumnName("27c Covered Individual 5 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 5")]
        [DisplayOrder(112), PrintOrder]
        DateTime? Covered_DOB5_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 113 = 108 + 5, a bool? separate from the twelve month flags that
        /// follow.
        /// </summary>
        [ImportExportColumnName("27d Covered Individual 5 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 5")]
		[DisplayOrder(113), PrintOrder]
		bool? Covered_all_12_months5_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan5_ at 114; month m sits at 108 + 5 + m, so May5_ is 118 and Dec5_ is 125.
        /// </summary>
        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 5")]
		[DisplayOrder(114), PrintOrder]
		bool? Jan5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 5")]
		[DisplayOrder(115), PrintOrder]
		bool? Feb5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 5")]
		[DisplayOrder(116), PrintOrder]
		bool? Mar5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 5")]
		[DisplayOrder(117), PrintOrder]
		bool? Apr5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27a Covered Individual 5 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 5")]
		[DisplayOrder(118), PrintOrder]
		bool? May5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 5")]
		[DisplayOrder(119), PrintOrder]
		bool? Jun5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 5")]
		[DisplayOrder(120), PrintOrder]
		bool? Jul5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 5")]
		[DisplayOrder(121), PrintOrder]
		bool? Aug5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e overed Individual 5 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 5")]
		[DisplayOrder(122), PrintOrder]
		bool? Sep5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 5")]
		[DisplayOrder(123), PrintOrder]
		bool? Oct5_
        {
            get;
            set;
        }

        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 5")]
		[DisplayOrder(124), PrintOrder]
		bool? Nov5_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec5_ at 125 ends block 5; individual 6 starts at 126.
        /// </summary>
        [ImportExportColumnName("27e Covered Individual 5 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 5")]
		[DisplayOrder(125), PrintOrder]
		bool? Dec5_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 6 starts at 36 + 18 × 5 = 126, header number 28, print prefix "C6-".
        /// </summary>
        [ImportExportColumnName("28a Covered Individual 6 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C6-First Name")]
		[MaxLength(40)]
		[DisplayOrder(126), PrintOrder]
		string Covered_FirstName6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28a Covered Individual 6 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C6-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(127), PrintOrder]
		string Covered_MiddleInitial6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28a Covered Individual 6 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C6-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(128), PrintOrder]
		string Covered_LastName6_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 129 = 126 + 3, print name "C-TIN 6", cap 11.
        /// </summary>
        [ImportExportColumnName("28b Covered Individual 6 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 6")]
		[MaxLength(11)]
		[DisplayOrder(129), PrintOrder]
		string Covered_SSN_TIN6_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 130, print name "C-DOB 6".
        /// </summary>
        [ImportExportColumnName("28c Covered Individual 6 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 6")]
        [DisplayOrder(130), PrintOrder]
        DateTime? Covered_DOB6_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 131; as elsewhere, the type leaves this flag and the month flags free
        /// to disagree.
        /// </summary>
        [ImportExportColumnName("28d Covered Individual 6 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 6")]
		[DisplayOrder(131), PrintOrder]
		bool? Covered_all_12_months6_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan6_ at 132; month m sits at 126 + 5 + m, so Sep6_ is 140, the value on its
        /// declaration.
        /// </summary>
        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 6")]
		[DisplayOrder(132), PrintOrder]
		bool? Jan6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 6")]
		[DisplayOrder(133), PrintOrder]
		bool? Feb6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 6")]
		[DisplayOrder(134), PrintOrder]
		bool? Mar6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 6")]
		[DisplayOrder(135), PrintOrder]
		bool? Apr6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 6")]
		[DisplayOrder(136), PrintOrder]
		bool? May6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 6")]
		[DisplayOrder(137), PrintOrder]
		bool? Jun6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 6")]
		[DisplayOrder(138), PrintOrder]
		bool? Jul6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 6")]
		[DisplayOrder(139), PrintOrder]
		bool? Aug6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Sept")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 6")]
		[DisplayOrder(140), PrintOrder]
		bool? Sep6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 6")]
		[DisplayOrder(141), PrintOrder]
		bool? Oct6_
        {
            get;
            set;
        }

        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 6")]
		[DisplayOrder(142), PrintOrder]
		bool? Nov6_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec6_ at 143 = 126 + 17 closes block 6; 144 follows for individual 7.
        /// </summary>
        [ImportExportColumnName("28e Covered Individual 6 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 6")]
		[DisplayOrder(143), PrintOrder]
		bool? Dec6_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 7: 36 + 18 × 6 = 144, header number 29, print prefix "C7-".
        /// </summary>
        [ImportExportColumnName("29a Covered Individual 7 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C7-First Name")]
		[MaxLength(40)]
		[DisplayOrder(144), PrintOrder]
		string Covered_FirstName7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29a Covered Individual 7 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C7-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(145), PrintOrder]
		string Covered_MiddleInitial7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29a Covered Individual 7 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C7-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(146), PrintOrder]
		string Covered_LastName7_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 147, print name "C-TIN 7"; the hyphenated XXX-XX-XXXX form exactly fills
        /// MaxLength(11).
        /// </summary>
        [ImportExportColumnName("29b Covered Individual 7 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 7")]
		[MaxLength(11)]
		[DisplayOrder(147), PrintOrder]
		string Covered_SSN_TIN7_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 148; the header again carries a doubled space after the block number,
        /// kept as written.
        /// </summary>
        [ImportExportColumnName("29c Covered Individual 7  DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 7")]
        [DisplayOrder(148), PrintOrder]
        DateTime? Covered_DOB7_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 149 = 144 + 5, print name "C-All12 7".
        /// </summary>
        [ImportExportColumnName("29d Covered Individual 7 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 7")]
		[DisplayOrder(149), PrintOrder]
		bool? Covered_all_12_months7_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan7_ at 150; month m sits at 144 + 5 + m, so Mar7_ is 152 and Dec7_ is 161.
        /// </summary>
        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 7")]
		[DisplayOrder(150), PrintOrder]
		bool? Jan7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 7")]
		[DisplayOrder(151), PrintOrder]
		bool? Feb7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 7")]
		[DisplayOrder(152), PrintOrder]
		bool? Mar7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 7")]
		[DisplayOrder(153), PrintOrder]
		bool? Apr7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 7")]
		[DisplayOrder(154), PrintOrder]
		bool? May7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 7")]
		[DisplayOrder(155), PrintOrder]
		bool? Jun7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 7")]
		[DisplayOrder(156), PrintOrder]
		bool? Jul7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 7")]
		[DisplayOrder(157), PrintOrder]
		bool? Aug7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 7")]
		[DisplayOrder(158), PrintOrder]
		bool? Sep7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 7")]
		[DisplayOrder(159), PrintOrder]
		bool? Oct7_
        {
            get;
            set;
        }

        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 7")]
		[DisplayOrder(160), PrintOrder]
		bool? Nov7_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec7_ at 161 ends block 7; individual 8 starts at 162.
        /// </summary>
        [ImportExportColumnName("29e Covered Individual 7 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 7")]
		[DisplayOrder(161), PrintOrder]
		bool? Dec7_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 8 starts at 36 + 18 × 7 = 162, header number 30, print prefix "C8-".
        /// </summary>
        [ImportExportColumnName("30a Covered Individual 8 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C8-First Name")]
		[MaxLength(40)]
		[DisplayOrder(162), PrintOrder]
		string Covered_FirstName8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30a Covered Individual 8 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C8-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(163), PrintOrder]
		string Covered_MiddleInitial8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30a Covered Individual 8 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C8-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(164), PrintOrder]
		string Covered_LastName8_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 165 (162 + 3), print name "C-TIN 8".
        /// </summary>
        [ImportExportColumnName("30b Covered Individual 8 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 8")]
		[MaxLength(11)]
		[DisplayOrder(165), PrintOrder]
		string Covered_SSN_TIN8_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 166, DateTime? so it holds a date or null, never text.
        /// </summary>
        [ImportExportColumnName("30c Covered Individual 8 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 8")]
        [DisplayOrder(166), PrintOrder]
        DateTime? Covered_DOB8_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 167, print name "C-All12 8".
        /// </summary>
        [ImportExportColumnName("30d Covered Individual 8 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 8")]
		[DisplayOrder(167), PrintOrder]
		bool? Covered_all_12_months8_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan8_ at 168; month m sits at 162 + 5 + m, so Oct8_ is 177.
        /// </summary>
        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 8")]
		[DisplayOrder(168), PrintOrder]
		bool? Jan8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 8")]
		[DisplayOrder(169), PrintOrder]
		bool? Feb8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 8")]
		[DisplayOrder(170), PrintOrder]
		bool? Mar8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 8")]
		[DisplayOrder(171), PrintOrder]
		bool? Apr8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 8")]
		[DisplayOrder(172), PrintOrder]
		bool? May8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 8")]
		[DisplayOrder(173), PrintOrder]
		bool? Jun8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 8")]
		[DisplayOrder(174), PrintOrder]
		bool? Jul8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 8")]
		[DisplayOrder(175), PrintOrder]
		bool? Aug8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 8")]
		[DisplayOrder(176), PrintOrder]
		bool? Sep8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 8")]
		[DisplayOrder(177), PrintOrder]
		bool? Oct8_
        {
            get;
            set;
        }

        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 8")]
		[DisplayOrder(178), PrintOrder]
		bool? Nov8_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec8_ at 179 = 162 + 17 closes block 8; block 9 begins at 180.
        /// </summary>
        [ImportExportColumnName("30e Covered Individual 8 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 8")]
		[DisplayOrder(179), PrintOrder]
		bool? Dec8_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 9: 36 + 18 × 8 = 180, header number 31, print prefix "C9-".
        /// </summary>
        [ImportExportColumnName("31a Covered Individual 9 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C9-First Name")]
		[MaxLength(40)]
		[DisplayOrder(180), PrintOrder]
		string Covered_FirstName9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31a Covered Individual 9 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C9-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(181), PrintOrder]
		string Covered_MiddleInitial9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31a Covered Individual 9 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C9-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(182), PrintOrder]
		string Covered_LastName9_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 183, print name "C-TIN 9", cap 11 like every other covered-individual TIN.
        /// </summary>
        [ImportExportColumnName("31b Covered Individual 9 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 9")]
		[MaxLength(11)]
		[DisplayOrder(183), PrintOrder]
		string Covered_SSN_TIN9_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 184 = 180 + 4, print name "C-DOB 9".
        /// </summary>
        [ImportExportColumnName("31c Covered Individual 9 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 9")]
        [DisplayOrder(184), PrintOrder]
        DateTime? Covered_DOB9_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 185; three-state bool? like every flag in the blocks.
        /// </summary>
        [ImportExportColumnName("31d Covered Individual 9 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 9")]
		[DisplayOrder(185), PrintOrder]
		bool? Covered_all_12_months9_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan9_ at 186; month m sits at 180 + 5 + m, so Jun9_ is 191 and Dec9_ is 197.
        /// </summary>
        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 9")]
		[DisplayOrder(186), PrintOrder]
		bool? Jan9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 9")]
		[DisplayOrder(187), PrintOrder]
		bool? Feb9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 9")]
		[DisplayOrder(188), PrintOrder]
		bool? Mar9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 9")]
		[DisplayOrder(189), PrintOrder]
		bool? Apr9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 9")]
		[DisplayOrder(190), PrintOrder]
		bool? May9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 9")]
		[DisplayOrder(191), PrintOrder]
		bool? Jun9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 9")]
		[DisplayOrder(192), PrintOrder]
		bool? Jul9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 9")]
		[DisplayOrder(193), PrintOrder]
		bool? Aug9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31a Covered Individual 9 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 9")]
		[DisplayOrder(194), PrintOrder]
		bool? Sep9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31a Covered Individual 9 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 9")]
		[DisplayOrder(195), PrintOrder]
		bool? Oct9_
        {
            get;
            set;
        }

        [ImportExportColumnName("31a Covered Individual 9 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 9")]
		[DisplayOrder(196), PrintOrder]
		bool? Nov9_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec9_ at 197 ends block 9; individual 10 starts at 198.
        /// </summary>
        [ImportExportColumnName("31e Covered Individual 9 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 9")]
		[DisplayOrder(197), PrintOrder]
		bool? Dec9_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 10 starts at 36 + 18 × 9 = 198, header number 32, print prefix "C10-". From
        /// here the block suffix has two digits, so property names such as Jan10_ sort before Jan2_
        /// as text; DisplayOrder, not name order, keeps the blocks in numeric sequence.
        /// </summary>
        [ImportExportColumnName("32a Covered Individual 10 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C10-First Name")]
		[MaxLength(40)]
		[DisplayOrder(198), PrintOrder]
		string Covered_FirstName10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32a Covered Individual 10 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C10-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(199), PrintOrder]
		string Covered_MiddleInitial10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32a Covered Individual 10 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C10-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(200), PrintOrder]
		string Covered_LastName10_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 201, print name "C-TIN 10".
        /// </summary>
        [ImportExportColumnName("32b Covered Individual 10 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 10")]
		[MaxLength(11)]
		[DisplayOrder(201), PrintOrder]
		string Covered_SSN_TIN10_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 202 = 198 + 4.
        /// </summary>
        [ImportExportColumnName("32c Covered Individual 10 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 10")]
        [DisplayOrder(202), PrintOrder]
        DateTime? Covered_DOB10_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 203, print name "C-All12 10".
        /// </summary>
        [ImportExportColumnName("32d Covered Individual 10 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 10")]
		[DisplayOrder(203), PrintOrder]
		bool? Covered_all_12_months10_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan10_ at 204; month m sits at 198 + 5 + m, so Apr10_ is 207. Several month headers in
        /// this block have a doubled space before the month name, kept verbatim.
        /// </summary>
        [ImportExportColumnName("32e Covered Individual 10 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 10")]
		[DisplayOrder(204), PrintOrder]
		bool? Jan10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 10")]
		[DisplayOrder(205), PrintOrder]
		bool? Feb10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 10")]
		[DisplayOrder(206), PrintOrder]
		bool? Mar10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 10")]
		[DisplayOrder(207), PrintOrder]
		bool? Apr10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 10")]
		[DisplayOrder(208), PrintOrder]
		bool? May10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 10")]
		[DisplayOrder(209), PrintOrder]
		bool? Jun10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 10")]
		[DisplayOrder(210), PrintOrder]
		bool? Jul10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 10")]
		[DisplayOrder(211), PrintOrder]
		bool? Aug10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 10")]
		[DisplayOrder(212), PrintOrder]
		bool? Sep10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 10")]
		[DisplayOrder(213), PrintOrder]
		bool? Oct10_
        {
            get;
            set;
        }

        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 10")]
		[DisplayOrder(214), PrintOrder]
		bool? Nov10_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec10_ at 215 = 198 + 17 closes block 10; 216 follows for individual 11.
        /// </summary>
        [ImportExportColumnName("32e Covered Individual 10 Months of coverage  Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 10")]
		[DisplayOrder(215), PrintOrder]
		bool? Dec10_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 11: 36 + 18 × 10 = 216, header number 33, print prefix "C11-".
        /// </summary>
        [ImportExportColumnName("33a Covered Individual 11 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C11-First Name")]
		[MaxLength(40)]
		[DisplayOrder(216), PrintOrder]
		string Covered_FirstName11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33a Covered Individual 11 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C11-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(217), PrintOrder]
		string Covered_MiddleInitial11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33a Covered Individual 11 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C11-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(218), PrintOrder]
		string Covered_LastName11_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 219 (216 + 3), print name "C-TIN 11".
        /// </summary>
        [ImportExportColumnName("33b Covered Individual 11 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 11")]
		[MaxLength(11)]
		[DisplayOrder(219), PrintOrder]
		string Covered_SSN_TIN11_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 220, nullable, no length cap.
        /// </summary>
        [ImportExportColumnName("33c Covered Individual 11 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 11")]
        [DisplayOrder(220), PrintOrder]
        DateTime? Covered_DOB11_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 221, print name "C-All12 11".
        /// </summary>
        [ImportExportColumnName("33d Covered Individual 11 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 11")]
		[DisplayOrder(221), PrintOrder]
		bool? Covered_all_12_months11_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan11_ at 222; month m sits at 216 + 5 + m, so Jun11_ is 227 and Dec11_ is 233.
        /// </summary>
        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 11")]
		[DisplayOrder(222), PrintOrder]
		bool? Jan11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 11")]
		[DisplayOrder(223), PrintOrder]
		bool? Feb11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 11")]
		[DisplayOrder(224), PrintOrder]
		bool? Mar11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 11")]
		[DisplayOrder(225), PrintOrder]
		bool? Apr11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 11")]
		[DisplayOrder(226), PrintOrder]
		bool? May11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage  Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 11")]
		[DisplayOrder(227), PrintOrder]
		bool? Jun11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 11")]
		[DisplayOrder(228), PrintOrder]
		bool? Jul11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 11")]
		[DisplayOrder(229), PrintOrder]
		bool? Aug11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 11")]
		[DisplayOrder(230), PrintOrder]
		bool? Sep11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 11")]
		[DisplayOrder(231), PrintOrder]
		bool? Oct11_
        {
            get;
            set;
        }

        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 11")]
		[DisplayOrder(232), PrintOrder]
		bool? Nov11_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec11_ at 233 ends block 11; individual 12 starts at 234.
        /// </summary>
        [ImportExportColumnName("33e Covered Individual 11 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 11")]
		[DisplayOrder(233), PrintOrder]
		bool? Dec11_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 12 starts at 36 + 18 × 11 = 234, header number 34, print prefix "C12-".
        /// </summary>
        [ImportExportColumnName("34a Covered Individual 12 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C12-First Name")]
		[MaxLength(40)]
		[DisplayOrder(234), PrintOrder]
		string Covered_FirstName12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34a Covered Individual 12 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C12-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(235), PrintOrder]
		string Covered_MiddleInitial12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34a Covered Individual 12 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C12-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(236), PrintOrder]
		string Covered_LastName12_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 237, print name "C-TIN 12".
        /// </summary>
        [ImportExportColumnName("34b Covered Individual 12 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 12")]
		[MaxLength(11)]
		[DisplayOrder(237), PrintOrder]
		string Covered_SSN_TIN12_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 238 = 234 + 4.
        /// </summary>
        [ImportExportColumnName("34c Covered Individual 12 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 12")]
        [DisplayOrder(238), PrintOrder]
        DateTime? Covered_DOB12_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 239. In the name Covered_all_12_months12_ the first 12 belongs to the
        /// label and the trailing 12 is the block number; the print name "C-All12 12" follows the
        /// same pattern.
        /// </summary>
        [ImportExportColumnName("34d Covered Individual 12 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 12")]
		[DisplayOrder(239), PrintOrder]
		bool? Covered_all_12_months12_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan12_ at 240; month m sits at 234 + 5 + m, so Aug12_ is 247.
        /// </summary>
        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 12")]
		[DisplayOrder(240), PrintOrder]
		bool? Jan12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 12")]
		[DisplayOrder(241), PrintOrder]
		bool? Feb12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 12")]
		[DisplayOrder(242), PrintOrder]
		bool? Mar12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 12")]
		[DisplayOrder(243), PrintOrder]
		bool? Apr12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage  May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 12")]
		[DisplayOrder(244), PrintOrder]
		bool? May12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 12")]
		[DisplayOrder(245), PrintOrder]
		bool? Jun12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 12")]
		[DisplayOrder(246), PrintOrder]
		bool? Jul12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 12")]
		[DisplayOrder(247), PrintOrder]
		bool? Aug12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 12")]
		[DisplayOrder(248), PrintOrder]
		bool? Sep12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 12")]
		[DisplayOrder(249), PrintOrder]
		bool? Oct12_
        {
            get;
            set;
        }

        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 12")]
		[DisplayOrder(250), PrintOrder]
		bool? Nov12_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec12_ at 251 = 234 + 17 ends block 12; block 13 starts at 252.
        /// </summary>
        [ImportExportColumnName("34e Covered Individual 12 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 12")]
		[DisplayOrder(251), PrintOrder]
		bool? Dec12_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 13: 36 + 18 × 12 = 252, header number 35, print prefix "C13-".
        /// </summary>
        [ImportExportColumnName("35a Covered Individual 13 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C13-First Name")]
		[MaxLength(40)]
		[DisplayOrder(252), PrintOrder]
		string Covered_FirstName13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35a Covered Individual 13 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C13-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(253), PrintOrder]
		string Covered_MiddleInitial13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35a Covered Individual 13 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C13-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(254), PrintOrder]
		string Covered_LastName13_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 255, print name "C-TIN 13".
        /// </summary>
        [ImportExportColumnName("35b Covered Individual 13 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 13")]
		[MaxLength(11)]
		[DisplayOrder(255), PrintOrder]
		string Covered_SSN_TIN13_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 256 = 252 + 4, print name "C-DOB 13".
        /// </summary>
        [ImportExportColumnName("35c Covered Individual 13 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 13")]
        [DisplayOrder(256), PrintOrder]
        DateTime? Covered_DOB13_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 257, a bool? kept apart from the month flags.
        /// </summary>
        [ImportExportColumnName("35d Covered Individual 13 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 13")]
		[DisplayOrder(257), PrintOrder]
		bool? Covered_all_12_months13_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan13_ at 258; month m sits at 252 + 5 + m, so Nov13_ is 268 and Dec13_ is 269.
        /// </summary>
        [ImportExportColumnName("35e Covered Individual 13 Months of coverage  Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 13")]
		[DisplayOrder(258), PrintOrder]
		bool? Jan13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 13")]
		[DisplayOrder(259), PrintOrder]
		bool? Feb13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 13")]
		[DisplayOrder(260), PrintOrder]
		bool? Mar13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 13")]
		[DisplayOrder(261), PrintOrder]
		bool? Apr13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 13")]
		[DisplayOrder(262), PrintOrder]
		bool? May13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 13")]
		[DisplayOrder(263), PrintOrder]
		bool? Jun13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 13")]
		[DisplayOrder(264), PrintOrder]
		bool? Jul13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 13")]
		[DisplayOrder(265), PrintOrder]
		bool? Aug13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 13")]
		[DisplayOrder(266), PrintOrder]
		bool? Sep13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 13")]
		[DisplayOrder(267), PrintOrder]
		bool? Oct13_
        {
            get;
            set;
        }

        [ImportExportColumnName("35e Covered Individual 13 Months of coverage  Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 13")]
		[DisplayOrder(268), PrintOrder]
		bool? Nov13_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec13_ at 269 closes block 13; individual 14 begins at 270.
        /// </summary>
        [ImportExportColumnName("35e Covered Individual 13 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 13")]
		[DisplayOrder(269), PrintOrder]
		bool? Dec13_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 14 starts at 36 + 18 × 13 = 270, header number 36, print prefix "C14-".
        /// </summary>
        [ImportExportColumnName("36a Covered Individual 14 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C14-First Name")]
		[MaxLength(40)]
		[DisplayOrder(270), PrintOrder]
		string Covered_FirstName14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36a Covered Individual 14 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C14-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(271), PrintOrder]
		string Covered_MiddleInitial14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36a Covered Individual 14 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C14-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(272), PrintOrder]
		string Covered_LastName14_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 273 (270 + 3), print name "C-TIN 14".
        /// </summary>
        [ImportExportColumnName("36b Covered Individual 14 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 14")]
		[MaxLength(11)]
		[DisplayOrder(273), PrintOrder]
		string Covered_SSN_TIN14_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 274.
        /// </summary>
        [ImportExportColumnName("36c Covered Individual 14 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 14")]
        [DisplayOrder(274), PrintOrder]
        DateTime? Covered_DOB14_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 275, print name "C-All12 14".
        /// </summary>
        [ImportExportColumnName("36d Covered Individual 14 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 14")]
		[DisplayOrder(275), PrintOrder]
		bool? Covered_all_12_months14_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan14_ at 276; month m sits at 270 + 5 + m, so May14_ is 280.
        /// </summary>
        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 14")]
		[DisplayOrder(276), PrintOrder]
		bool? Jan14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 14")]
		[DisplayOrder(277), PrintOrder]
		bool? Feb14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 14")]
		[DisplayOrder(278), PrintOrder]
		bool? Mar14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 14")]
		[DisplayOrder(279), PrintOrder]
		bool? Apr14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 14")]
		[DisplayOrder(280), PrintOrder]
		bool? May14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 14")]
		[DisplayOrder(281), PrintOrder]
		bool? Jun14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 14")]
		[DisplayOrder(282), PrintOrder]
		bool? Jul14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 14")]
		[DisplayOrder(283), PrintOrder]
		bool? Aug14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 14")]
		[DisplayOrder(284), PrintOrder]
		bool? Sep14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 14")]
		[DisplayOrder(285), PrintOrder]
		bool? Oct14_
        {
            get;
            set;
        }

        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 14")]
		[DisplayOrder(286), PrintOrder]
		bool? Nov14_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec14_ at 287 = 270 + 17 ends block 14; 288 follows for individual 15.
        /// </summary>
        [ImportExportColumnName("36e Covered Individual 14 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 14")]
		[DisplayOrder(287), PrintOrder]
		bool? Dec14_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 15: 36 + 18 × 14 = 288, header number 37, print prefix "C15-".
        /// </summary>
        [ImportExportColumnName("37a Covered Individual 15 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C15-First Name")]
		[MaxLength(40)]
		[DisplayOrder(288), PrintOrder]
		string Covered_FirstName15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37a Covered Individual 15 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C15-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(289), PrintOrder]
		string Covered_MiddleInitial15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37a Covered Individual 15 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C15-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(290), PrintOrder]
		string Covered_LastName15_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 291, print name "C-TIN 15".
        /// </summary>
        [ImportExportColumnName("37b Covered Individual 15 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 15")]
		[MaxLength(11)]
		[DisplayOrder(291), PrintOrder]
		string Covered_SSN_TIN15_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 292 = 288 + 4.
        /// </summary>
        [ImportExportColumnName("37c Covered Individual 15 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 15")]
        [DisplayOrder(292), PrintOrder]
        DateTime? Covered_DOB15_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 293, print name "C-All12 15".
        /// </summary>
        [ImportExportColumnName("37d Covered Individual 15 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 15")]
		[DisplayOrder(293), PrintOrder]
		bool? Covered_all_12_months15_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan15_ at 294; month m sits at 288 + 5 + m, so Jul15_ is 300 and Dec15_ is 305.
        /// </summary>
        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 15")]
		[DisplayOrder(294), PrintOrder]
		bool? Jan15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 15")]
		[DisplayOrder(295), PrintOrder]
		bool? Feb15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 15")]
		[DisplayOrder(296), PrintOrder]
		bool? Mar15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 15")]
		[DisplayOrder(297), PrintOrder]
		bool? Apr15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 15")]
		[DisplayOrder(298), PrintOrder]
		bool? May15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 15")]
		[DisplayOrder(299), PrintOrder]
		bool? Jun15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 15")]
		[DisplayOrder(300), PrintOrder]
		bool? Jul15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 15")]
		[DisplayOrder(301), PrintOrder]
		bool? Aug15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 15")]
		[DisplayOrder(302), PrintOrder]
		bool? Sep15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 15")]
		[DisplayOrder(303), PrintOrder]
		bool? Oct15_
        {
            get;
            set;
        }

        [ImportExportColumnName("37e Covered Individual 15 Months of coverage  Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 15")]
		[DisplayOrder(304), PrintOrder]
		bool? Nov15_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec15_ at 305 closes block 15; individual 16 starts at 306.
        /// </summary>
        [ImportExportColumnName("37e Covered Individual 15 Months of coverage  Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 15")]
		[DisplayOrder(305), PrintOrder]
		bool? Dec15_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 16 starts at 36 + 18 × 15 = 306, header number 38, print prefix "C16-".
        /// </summary>
        [ImportExportColumnName("38a Covered Individual 16 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C16-First Name")]
		[MaxLength(40)]
		[DisplayOrder(306), PrintOrder]
		string Covered_FirstName16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38a Covered Individual 16 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C16-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(307), PrintOrder]
		string Covered_MiddleInitial16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38a Covered Individual 16 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C16-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(308), PrintOrder]
		string Covered_LastName16_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 309 (306 + 3), print name "C-TIN 16".
        /// </summary>
        [ImportExportColumnName("38b Covered Individual 16 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 16")]
		[MaxLength(11)]
		[DisplayOrder(309), PrintOrder]
		string Covered_SSN_TIN16_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 310, print name "C-DOB 16".
        /// </summary>
        [ImportExportColumnName("38c Covered Individual 16 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 16")]
        [DisplayOrder(310), PrintOrder]
        DateTime? Covered_DOB16_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 311 = 306 + 5.
        /// </summary>
        [ImportExportColumnName("38d Covered Individual 16 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 16")]
		[DisplayOrder(311), PrintOrder]
		bool? Covered_all_12_months16_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan16_ at 312; month m sits at 306 + 5 + m, so Feb16_ is 313. Each month header in this
        /// block has a doubled space before the month name.
        /// </summary>
        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 16")]
		[DisplayOrder(312), PrintOrder]
		bool? Jan16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 16")]
		[DisplayOrder(313), PrintOrder]
		bool? Feb16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 16")]
		[DisplayOrder(314), PrintOrder]
		bool? Mar16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 16")]
		[DisplayOrder(315), PrintOrder]
		bool? Apr16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 16")]
		[DisplayOrder(316), PrintOrder]
		bool? May16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 16")]
		[DisplayOrder(317), PrintOrder]
		bool? Jun16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 16")]
		[DisplayOrder(318), PrintOrder]
		bool? Jul16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 16")]
		[DisplayOrder(319), PrintOrder]
		bool? Aug16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 16")]
		[DisplayOrder(320), PrintOrder]
		bool? Sep16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 16")]
		[DisplayOrder(321), PrintOrder]
		bool? Oct16_
        {
            get;
            set;
        }

        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 16")]
		[DisplayOrder(322), PrintOrder]
		bool? Nov16_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec16_ at 323 = 306 + 17 ends block 16; block 17 starts at 324.
        /// </summary>
        [ImportExportColumnName("38e Covered Individual 16 Months of coverage  Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 16")]
		[DisplayOrder(323), PrintOrder]
		bool? Dec16_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 17: 36 + 18 × 16 = 324, header number 39, print prefix "C17-".
        /// </summary>
        [ImportExportColumnName("39a Covered Individual 17 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C17-First Name")]
		[MaxLength(40)]
		[DisplayOrder(324), PrintOrder]
		string Covered_FirstName17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39a Covered Individual 17 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C17-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(325), PrintOrder]
		string Covered_MiddleInitial17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39a Covered Individual 17 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C17-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(326), PrintOrder]
		string Covered_LastName17_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 327, print name "C-TIN 17".
        /// </summary>
        [ImportExportColumnName("39b Covered Individual 17 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 17")]
		[MaxLength(11)]
		[DisplayOrder(327), PrintOrder]
		string Covered_SSN_TIN17_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 328 = 324 + 4.
        /// </summary>
        [ImportExportColumnName("39c Covered Individual 17 DOB (if SSN or other TIN is not available)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 17")]
        [DisplayOrder(328), PrintOrder]
        DateTime? Covered_DOB17_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 329, print name "C-All12 17".
        /// </summary>
        [ImportExportColumnName("39d Covered Individual 17 Months of coverage  all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 17")]
		[DisplayOrder(329), PrintOrder]
		bool? Covered_all_12_months17_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan17_ at 330; month m sits at 324 + 5 + m, so Sep17_ is 338.
        /// </summary>
        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 17")]
		[DisplayOrder(330), PrintOrder]
		bool? Jan17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 17")]
		[DisplayOrder(331), PrintOrder]
		bool? Feb17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 17")]
		[DisplayOrder(332), PrintOrder]
		bool? Mar17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 17")]
		[DisplayOrder(333), PrintOrder]
		bool? Apr17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 17")]
		[DisplayOrder(334), PrintOrder]
		bool? May17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 17")]
		[DisplayOrder(335), PrintOrder]
		bool? Jun17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 17")]
		[DisplayOrder(336), PrintOrder]
		bool? Jul17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 17")]
		[DisplayOrder(337), PrintOrder]
		bool? Aug17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 17")]
		[DisplayOrder(338), PrintOrder]
		bool? Sep17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage  Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 17")]
		[DisplayOrder(339), PrintOrder]
		bool? Oct17_
        {
            get;
            set;
        }

        [ImportExportColumnName("39e Covered Individual 17 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 17")]
		[DisplayOrder(340), PrintOrder]
		bool? Nov17_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec17_ at 341 closes block 17; the last individual begins at 342.
        /// </summary>
        [ImportExportColumnName("39e Covered Individual 17 Months of coverage Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 17")]
		[DisplayOrder(341), PrintOrder]
		bool? Dec17_
        {
            get;
            set;
        }

        /// <summary>
        /// Individual 18, the last block: 36 + 18 × 17 = 342, header number 40, print prefix
        /// "C18-". The interface has no eighteen-element collection; each slot is its own set of
        /// properties, so a nineteenth individual would need eighteen new members.
        /// </summary>
        [ImportExportColumnName("40a Covered Individual 18 First name")]
		[ImportExportExampleData("Covered Individual's First Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C18-First Name")]
		[MaxLength(40)]
		[DisplayOrder(342), PrintOrder]
		string Covered_FirstName18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40a Covered Individual 18 Middle initial")]
		[ImportExportExampleData("Middle Initial may only contain one A-Z character.")]
		[SbaPrintColumnName("C18-Middle Initial")]
		[MaxLength(40)]
		[DisplayOrder(343), PrintOrder]
		string Covered_MiddleInitial18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40a Covered Individual 18 Last name")]
		[ImportExportExampleData("Covered Individual's Last Name is an optional field and must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
		[SbaPrintColumnName("C18-Last Name")]
		[MaxLength(40)]
		[DisplayOrder(344), PrintOrder]
		string Covered_LastName18_
        {
            get;
            set;
        }

        /// <summary>
        /// TIN at 345 (342 + 3), print name "C-TIN 18".
        /// </summary>
        [ImportExportColumnName("40b Covered Individual 18 SSN or other TIN")]
		[ImportExportExampleData("Covered Individual SSN or other TIN must be 9 numeric digits and include hyphen(s). Format as \"XXX-XX-XXXX\"")]
		[SbaPrintColumnName("C-TIN 18")]
		[MaxLength(11)]
		[DisplayOrder(345), PrintOrder]
		string Covered_SSN_TIN18_
        {
            get;
            set;
        }

        /// <summary>
        /// Date of birth at 346 = 342 + 4.
        /// </summary>
        [ImportExportColumnName("40c Covered Individual 18 DOB (if SSN or other TIN is not availabl)")]
        [ImportExportExampleData("Format Date of birth as MM/DD/YYYY.")]
        [SbaPrintColumnName("C-DOB 18")]
        [DisplayOrder(346), PrintOrder]
        DateTime? Covered_DOB18_
        {
            get;
            set;
        }

        /// <summary>
        /// All-12-months at 347, print name "C-All12 18".
        /// </summary>
        [ImportExportColumnName("40d Covered Individual 18 Months of coverage all 12 months")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-All12 18")]
		[DisplayOrder(347), PrintOrder]
		bool? Covered_all_12_months18_
        {
            get;
            set;
        }

        /// <summary>
        /// Jan18_ at 348; month m sits at 342 + 5 + m, so Dec18_ is 342 + 17 = 359.
        /// </summary>
        [ImportExportColumnName("40e Covered Individual 18 Months of coverage  Jan")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jan 18")]
		[DisplayOrder(348), PrintOrder]
		bool? Jan18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Feb")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Feb 18")]
		[DisplayOrder(349), PrintOrder]
		bool? Feb18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage  Mar")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Mar 18")]
		[DisplayOrder(350), PrintOrder]
		bool? Mar18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage  Apr")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Apr 18")]
		[DisplayOrder(351), PrintOrder]
		bool? Apr18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage May")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-May 18")]
		[DisplayOrder(352), PrintOrder]
		bool? May18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Jun")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jun 18")]
		[DisplayOrder(353), PrintOrder]
		bool? Jun18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Jul")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Jul 18")]
		[DisplayOrder(354), PrintOrder]
		bool? Jul18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Aug")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Aug 18")]
		[DisplayOrder(355), PrintOrder]
		bool? Aug18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Sep")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Sep 18")]
		[DisplayOrder(356), PrintOrder]
		bool? Sep18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Oct")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Oct 18")]
		[DisplayOrder(357), PrintOrder]
		bool? Oct18_
        {
            get;
            set;
        }

        [ImportExportColumnName("40e Covered Individual 18 Months of coverage Nov")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Nov 18")]
		[DisplayOrder(358), PrintOrder]
		bool? Nov18_
        {
            get;
            set;
        }

        /// <summary>
        /// Dec18_ at 359 is the last covered-individual member; everything after it belongs to the
        /// record as a whole.
        /// </summary>
        [ImportExportColumnName("40e Covered Individual 18 Months of coverage  Dec")]
		[ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[SbaPrintColumnName("C-Dec 18")]
		[DisplayOrder(359), PrintOrder]
		bool? Dec18_
        {
            get;
            set;
        }

        /// <summary>
        /// DisplayOrder 360, right after the last covered month at 359. bool? with an empty example
        /// string, so null, false and true are all representable.
        /// </summary>
        [ImportExportColumnName("Corrected")]
		[ImportExportExampleData("")]
		[SbaPrintColumnName("Corrected")]
		[DisplayOrder(360), PrintOrder]
		bool? Corrected_
        {
            get;
            set;
        }

        /// <summary>
        /// DisplayOrder 361. Corrected_ and Void_ are separate flags, so the type allows both to be
        /// true at once; nothing declared here relates them.
        /// </summary>
        [ImportExportColumnName("Void")]
		[ImportExportExampleData("")]
		[SbaPrintColumnName("Void")]
		[DisplayOrder(361), PrintOrder]
		bool? Void_
        {
            get;
            set;
        }

        /// <summary>
        /// First of the five trailing get-only members at DisplayOrder 362 to 366. Like
        /// Combined_Employer_Address_, it has no setter, so the implementer produces the text and
        /// import code working through this interface cannot assign it. It has no IPayer key and no
        /// print column name.
        /// </summary>
        [ImportExportColumnName("Issuer City State Country Zip")]
		[ImportExportExampleData("")]
		[MaxLength(60)]
		[DisplayOrder(362), PrintOrder]
		string Issuer_City_state_country_zip_ { get; }

        /// <summary>
        /// Responsible counterpart of the member above. The property name spells "city" in lower
        /// case while the issuer one capitalises "City"; C# names are case-sensitive, so each must
        /// be used exactly as declared.
        /// </summary>
        [ImportExportColumnName("Responsible City State Country Zip")]
		[ImportExportExampleData("")]
		[MaxLength(60)]
		[DisplayOrder(363), PrintOrder]
		string Responsible_city_state_country_zip_ { get; }

        /// <summary>
        /// Get-only with MaxLength(70), DisplayOrder 364; the value comes only from the
        /// implementing type.
        /// </summary>
        [ImportExportColumnName("Responsible First Middle Last")]
		[ImportExportExampleData("")]
		[MaxLength(70)]
		[DisplayOrder(364), PrintOrder]
		string Responsible_First_Middle_Last_ { get; }

        /// <summary>
        /// Combined_Issuer_Address_ and Combined_Employer_Address_ are two distinct get-only
        /// members, at DisplayOrder 365 and 2; each needs its own implementation.
        /// </summary>
        [ImportExportColumnName("Combined Issuer Address")]
		[ImportExportExampleData("")]
		[MaxLength(500)]
		[DisplayOrder(365), PrintOrder]
		string Combined_Issuer_Address_ { get; }

        /// <summary>
        /// Last member, DisplayOrder 366, the end of the gapless 2 to 366 run; a property added
        /// after it would take 367 to keep the run unbroken.
        /// </summary>
        [ImportExportColumnName("Combined Responsible Address")]
		[ImportExportExampleData("")]
		[MaxLength(500)]
		[DisplayOrder(366), PrintOrder]
		string Combined_Responsible_Address_ { get; }
        #endregion
    }
}
