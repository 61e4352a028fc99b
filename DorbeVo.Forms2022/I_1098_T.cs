/*
 * Describes one 2022 Form 1098-T record as a set of properties, each tagged with attributes for
 * its import/export column, display position, print position and validation limits. The properties
 * fall into three groups: filer fields keyed by IPayer, student fields keyed by IRecipient, and
 * box amounts and check boxes that carry neither key. Required and MaxLength come from
 * System.ComponentModel.DataAnnotations, so validating an implementing object with Validator
 * checks them, while the other attributes only attach metadata. Two get-only combined address
 * properties close the list, and their values come from the implementation rather than from a
 * setter.
 */
using System;
using DorbeVo.Forms2022;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// DisplayOrder(9) on the interface positions the form type itself, while the DisplayOrder
    /// values on members order fields within it. IId is inherited, so implementers must also supply
    /// its members.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1098-T")]
    [ImportExportTitle("1098-T")]
    [DisplayOrder(9)]
    public interface I_1098_T : IId
    {
        /// <summary>
        /// Declared as a method, so no column, order or validation attribute applies to it, and
        /// DataAnnotations object validation, which only visits properties, never checks it.
        /// </summary>
        List<string> StateFilingList();

        //payer
        [IPayer("TinNumber")]
        [ImportExportColumnName("Filer's employer identification no.")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's employer identification no. must be 9 numeric digits as EIN XX-XXXXXXX.")]
        [SbaPrintColumnName("P-TIN")]
        [Required]
        [MaxLength(20)]
        string FILERS_employer_ID_no_ { get; set; }

        /// <summary>
        /// Required rejects null, empty and whitespace-only strings by default, and MaxLength(40)
        /// then caps a present value, so a 41-character name fails.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Filer's name")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1")]
        [Required]
        [MaxLength(40)]
        string FILERS_Name1_ { get; set; }

        /// <summary>
        /// PrintOrder is 0 on every member of this interface, so it cannot decide print sequence.
        /// The blank line before the property does not detach these attributes from it.
        /// </summary>
        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required]
        [MaxLength(250)]

        string FILERS_address_1_ { get; set; }

        /// <summary>
        /// This is the only filer address line without Required, so null or empty passes
        /// validation, but MaxLength(250) still applies once a value is set.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's Address 2 may  contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]

        string FILERS_address_2_ { get; set; }

        /// <summary>
        /// MaxLength(60) bounds length only. The no-punctuation rule in the example text is not
        /// expressed by any attribute here.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
        [Required]
        [MaxLength(60)]
        string FILERS_city_ { get; set; }

        /// <summary>
        /// MaxLength counts characters of the stored string, so "ca" and "CA" are both length 2 and
        /// both pass it, whatever ForceUppercase later does.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("P-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string FILERS_state_ { get; set; }

        /// <summary>
        /// DefaultValue("US") from System.ComponentModel is metadata and does not assign the
        /// property. Unless an implementation sets "US" itself, a missing country stays null and
        /// fails Required.
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("P-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string FILERS_country_ { get; set; }

        /// <summary>
        /// The hyphenated nine-digit form, e.g. 12345-6789, is 5 + 1 + 4 = 10 characters, inside
        /// MaxLength(15).
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("P-Zip")]
        [Required]
        [MaxLength(15)]
        string FILERS_ZIP_code_ { get; set; }

        /// <summary>
        /// Ten digits with hyphens added, e.g. 555-555-5555, make 12 characters, within
        /// MaxLength(25).
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Filer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("P-Phone")]
        [Required]
        [MaxLength(25)]
        string FILERS_telephone_number_ { get; set; }

        /// <summary>
        /// Without Required or SbaPrintColumnName, this value is optional and has no print column
        /// tag. The @ rule in the example text has no matching attribute.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("If added, Filer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string FILERS_email_ { get; set; }


        // Recipient
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Student's TIN")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("R-TIN")]
        [Required]
        [MaxLength(11)]
        string STUDENTS_TIN_ { get; set; }

        /// <summary>
        /// The student TIN above allows 11 characters, exactly the 9 digits and 2 hyphens of
        /// XXX-XX-XXXX. This flag has no IRecipient key, and because it is a bool?, Required fails
        /// only on null, so false passes.
        /// </summary>
        [ImportExportColumnName("Complied with solicitation stnds.")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if you solicited the student’s TIN in writing for the current year, if you obtained the student’s TIN in a prior year by making a solicitation in writing, or if you obtained the student’s TIN in a prior year from his or her financial aid application or other form and in either case have no reason to believe the TIN previously obtained is incorrect. Also, this field must say TRUE if the institution is filing the Form 1098-T with nothing in the field for the student’s TIN because the institution has no record of a TIN, but only if you made a written solicitation for the TIN on or before December 31 of the year for which you are filing the Form 1098-T. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        [SbaPrintColumnName("RFIN CB")]
        [Required]
        bool? TIN_verification_ { get; set; }

        /// <summary>
        /// The IRecipient keys split the student's name into FirstName and LastName, while the
        /// filer side uses a single Name key.
        /// </summary>
        [IRecipient("FirstName")]
        [ImportExportColumnName("Student's first name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-First name")]
        [Required]
        [MaxLength(250)]
        string STUDENTS_Name1_ { get; set; }

        /// <summary>
        /// MaxLength(250) is the enforced bound. The 40-character and allowed-character limits
        /// appear only in the example text.
        /// </summary>
        [IRecipient("LastName")]
        [ImportExportColumnName("Student's last name")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the student is a company and only has one name, you can enter it in this field and leave Student's First Name blank.")]
        [SbaPrintColumnName("R-Last name/Company")]
        [Required]
        [MaxLength(250)]
        string STUDENTS_Name2_ { get; set; }

        /// <summary>
        /// The recipient key here is StreetAddress1, while the filer's first line uses
        /// StreetAddress, so matching keys across the two groups involves different strings.
        /// </summary>
        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required]
        [MaxLength(250)]
        string STUDENTS_address_1_ { get; set; }

        /// <summary>
        /// No Required, so an empty second line passes, just as on the filer side.
        /// </summary>
        [IRecipient("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's Address 2 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
        string STUDENTS_address_2_ { get; set; }

        /// <summary>
        /// MaxLength is 250 here against 60 for the filer city, so each group's length check
        /// differs.
        /// </summary>
        [IRecipient("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required]
        [MaxLength(250)]
        string STUDENTS_city_ { get; set; }

        /// <summary>
        /// The same ForceUppercase and MaxLength(25) pairing is used as for the filer state.
        /// </summary>
        [IRecipient("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string STUDENTS_state_ { get; set; }

        /// <summary>
        /// As with the filer country, DefaultValue("US") does not populate the property by itself,
        /// and Required rejects it while it is null.
        /// </summary>
        [IRecipient("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string STUDENTS_country_ { get; set; }

        /// <summary>
        /// MaxLength is 25 here, wider than the filer's 15, so the two ZIP checks differ.
        /// </summary>
        [IRecipient("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("Student's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required]
        [MaxLength(25)]
        string STUDENTS_ZIP_ { get; set; }

        /// <summary>
        /// This property uses the Recipient_ prefix instead of STUDENTS_ and has no Required, so a
        /// student without a phone number passes validation.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("If entered, Student's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("R-Phone")]
        [MaxLength(25)]
        string Recipient_phone_ { get; set; }

        /// <summary>
        /// The email is optional and has no SbaPrintColumnName, so it has no print column tag.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("If a student email address is provided, we will email the student for consent for electronic delivery of tax forms should you choose that service option. If the student consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
        [MaxLength(250)]
        string Recipient_email_ { get; set; }



        // Form specifics

        [ImportExportColumnName("1 Payments received for qualified tuition and related expenses")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 1 amt")]
        [Required]
        decimal? Payments_received_ { get; set; }

        /// <summary>
        /// Box amounts are decimal?, so Required rejects only null. Zero and negative amounts pass,
        /// and no attribute enforces the 12-digit limit in the example text.
        /// </summary>
        [ImportExportColumnName("4 Adjustments made for a prior year")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 4 amt")]
        [Required]
        decimal? Adjustments_prior_year_ { get; set; }

        /// <summary>
        /// Same rule: only null fails Required, and any decimal value passes.
        /// </summary>
        [ImportExportColumnName("5 Scholarships or grants")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 5 amt")]
        [Required]
        decimal? Scholarships_grants_ { get; set; }

        /// <summary>
        /// Same rule: only null fails Required, and any decimal value passes.
        /// </summary>
        [ImportExportColumnName("6 Adjustments to scholarships or grants for a prior year")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 6 amt")]
        [Required]
        decimal? Adjustments_scholarships_ { get; set; }

        /// <summary>
        /// Required on a bool? fails only for null, so a blank cell passes validation only if it
        /// has already been turned into false.
        /// </summary>
        [ImportExportColumnName("7 Check this box if the amount in box 1 includes amounts for an academic period beginning January–March 2023")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if any payments received for qualified tuition and related expenses reported for 2022 relate to an academic period that begins in January through March of 2023. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        [SbaPrintColumnName("Box 7 CB")]
        [Required]
        bool? includes_amounts_ { get; set; }

        /// <summary>
        /// Like box 7, null fails Required, and both true and false pass.
        /// </summary>
        [ImportExportColumnName("8 Check if at least half-time student")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if the student was at least a half-time student during any academic period that began in 2022. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        [SbaPrintColumnName("Box 8 CB")]
        [Required]
        bool? half_time_student_ { get; set; }

        /// <summary>
        /// Like box 7, null fails Required, and both true and false pass.
        /// </summary>
        [ImportExportColumnName("9 Check if a graduate student")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if the student was a graduate student. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        [SbaPrintColumnName("Box 9 CB")]
        [Required]
        bool? graduate_student_ { get; set; }

        /// <summary>
        /// This box is a decimal? under Required, so null fails and any value, including 0, passes.
        /// </summary>
        [ImportExportColumnName("10 Ins. contract reimb./refund")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 10 Amt")]
        [Required]
        decimal? contract_reimb_refund_ { get; set; }

        /// <summary>
        /// Required together with MaxLength(20) means an empty account number fails and so does one
        /// of 21 characters.
        /// </summary>
        [ImportExportColumnName("Service Provider/Acct. No. (see instr.)")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Service Provider/Acct. No. can contain up to 20 alpha-numeric characters.")]
        [SbaPrintColumnName("Account number")]
        [MaxLength(20)]
        [Required]
        string Service_Provider_Acct_No_ { get; set; }

        /// <summary>
        /// Only null fails Required, and both true and false pass.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1098-T for this student. Blank=FALSE")]
        [SbaPrintColumnName("Corrected CB")]
        [Required]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// VOID_ is the only check box in this interface without Required or SbaPrintColumnName, so
        /// null passes validation.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }


        /// <summary>
        /// This property is get-only through the interface, so code typed to the interface cannot
        /// assign it. Its value comes from the implementation, and Required and MaxLength(60) are
        /// checked against that returned string.
        /// </summary>
        [ImportExportColumnName("Students City State Country Zip")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string STUDENTS_city_state_country_zip_ { get; }

        /// <summary>
        /// The same get-only rule applies on the filer side: Required and MaxLength(60) check
        /// whatever string the implementation returns.
        /// </summary>
        [ImportExportColumnName("Filers City State Country Zip")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string FILERS_city_state_country_zip_ { get; }
    }
}
