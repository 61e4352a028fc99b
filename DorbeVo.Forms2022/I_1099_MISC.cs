/*
 * Defines an interface whose properties hold one 2022 1099-MISC record, with nearly all of its
 * rules carried as attributes rather than code. Attributes do nothing by themselves and take
 * effect only when read by reflection. The DataAnnotations Required and MaxLength attributes can
 * be checked with the standard Validator, while the other attributes are this program's own types.
 * DisplayOrder values run 0 through 52 in declaration order, and PrintOrder values use the same 53
 * numbers in a different order, so sorting by one gives a different sequence than sorting by the
 * other. Apart from one method, every member is a property, and two of them are read-only.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// Type-level attributes tag the interface with its year and form type. Because the interface
    /// inherits IId, an implementer must also supply IId's members. The interface's own
    /// DisplayOrder of 0 is separate from the per-property DisplayOrder values, which also start at
    /// 0.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1099-MISC")]
    [ImportExportTitle("1099-MISC")]
    [DisplayOrder(order = 0)]
    public interface I_1099_MISC : IId
    {
        /// <summary>
        /// This is the only method here, and it carries none of the field attributes, so code that
        /// walks the properties by their attributes does not see it; each implementer decides how
        /// the list is built.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// Required, from DataAnnotations, fails for null and, on strings, for empty or
        /// whitespace-only text unless AllowEmptyStrings is set. MaxLength(11) fits the longest
        /// pattern in the help text: XXX-XX-XXXX is 9 digits plus 2 hyphens, or 11 characters,
        /// XX-XXXXXXX is 10, and 9 bare digits is 9.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Payer's TIN")]
        [SbaPrintColumnName("P-TIN")]
        [MaxLength(11)]
        [DisplayOrder(order = 0)]
        [PrintOrder(order = 42)]
        [ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an  EIN XX-XXXXXXX,  SSN XXX-XX-XXXX,  or Unknown XXXXXXXXX.")]
        [Required]
        string PAYERS_TIN_
        { get; set; }

        /// <summary>
        /// Payer fields take DisplayOrder 0 to 9 but PrintOrder 34 to 42 and 48, so this name is
        /// second on screen (1) but prints at 34, the first of the payer fields.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Payer's name")]
        [SbaPrintColumnName("P-Name 1")]
        [MaxLength(40)]
        [DisplayOrder(order = 1)]
        [PrintOrder(order = 34)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        [Required]
        string PAYERS_name_1_
        { get; set; }

        /// <summary>
        /// The column name "Street address 1" is reused by the recipient's first address line, so a
        /// column name alone does not identify one property; the IPayer or IRecipient attribute is
        /// what tells the two apart.
        /// </summary>
        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [MaxLength(250)]
        [DisplayOrder(order = 2)]
        [PrintOrder(order = 35)]
        [ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters.")]
        [Required]
        string PAYERS_street_address_1_
        { get; set; }

        /// <summary>
        /// This field is not Required, so null or empty passes validation. MaxLength also passes
        /// for null, because DataAnnotations only measures a value that is present.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        [DisplayOrder(order = 3)]
        [PrintOrder(order = 36)]
        [ImportExportExampleData("Payer's Address 2 may contain between 1 and 40 characters.")]
        string PAYERS_street_address_2_
        { get; set; }

        [IPayer("City")]
        [ImportExportColumnName("City or town")]
        [SbaPrintColumnName("P-City")]
        [MaxLength(60)]
        [DisplayOrder(order = 4)]
        [PrintOrder(order = 37)]
        [ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [Required]
        string PAYERS_city_
        { get; set; }

        /// <summary>
        /// MaxLength(25) is a ceiling, not an exact length: a two-letter code passes, and so does
        /// any other text up to 25 characters as far as these attributes go. ForceUppercase also
        /// marks the country fields and the two state-line codes.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or province")]
        [SbaPrintColumnName("P-State")]
        [MaxLength(25)]
        [ForceUppercase]
        [DisplayOrder(order = 5)]
        [PrintOrder(order = 38)]
        [ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes. ")]
        [Required]
        string PAYERS_state_
        { get; set; }
        

        /// <summary>
        /// DefaultValue from System.ComponentModel is only metadata and does not by itself assign
        /// "US" to the property. The field is not Required, so a null country passes validation. It
        /// displays before the postal code (6 against 7) but prints after it (40 against 39).
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName("Country")]
        [SbaPrintColumnName("P-Country")]
        [MaxLength(100)]
        [DefaultValue("US")]
        [ForceUppercase]
        [DisplayOrder(order = 6)]
        [PrintOrder(order = 40)]
        [ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below.")]
        string PAYERS_country_
        { get; set; }

        /// <summary>
        /// A hyphenated ZIP+4 is 5 + 1 + 4 = 10 characters, which fits within MaxLength(15).
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [SbaPrintColumnName("P-Zip")]
        [MaxLength(15)]
        [DisplayOrder(order = 7)]
        [PrintOrder(order = 39)]
        [ImportExportExampleData("Payer's Zip or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [Required]
        string PAYERS_postal_code_
        { get; set; }

        /// <summary>
        /// MaxLength(15) leaves room for the hyphenated form the help text describes: 10 digits
        /// plus 2 hyphens is 12 characters.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [SbaPrintColumnName("P-Phone")]
        [MaxLength(15)]
        [DisplayOrder(order = 8)]
        [PrintOrder(order = 41)]
        [ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [Required]
        string PAYERS_telephone_no_
        { get; set; }

        /// <summary>
        /// This field is optional, and it is one of several fields without an SbaPrintColumnName.
        /// Its print order of 48 places it after every other payer field, which print at 34 to 42.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(order = 9)]
        [MaxLength(50)]
        [PrintOrder(order = 48)]
        [ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        string Payer_email_
        { get; set; }

        /// <summary>
        /// It uses the same MaxLength(11) and TIN patterns as the payer TIN. Its print order of 0
        /// makes it the first field printed, even though it displays eleventh.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Recipient's TIN")]
        [SbaPrintColumnName("R-TIN")]
        [MaxLength(11)]
        [DisplayOrder(order = 10)]
        [PrintOrder(order = 0)]
        [ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an  EIN XX-XXXXXXX,  SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [Required]
        string RECIPIENTS_TIN_
        { get; set; }

        /// <summary>
        /// Display order puts the first name (11) before the last name (12), while print order
        /// reverses them: the last name prints at 1 and the first name at 2.
        /// </summary>
        [IRecipient("FirstName")]
        [ImportExportColumnName("Recipient's first name")]
        [SbaPrintColumnName("R-First name")]
        [MaxLength(250)]
        [DisplayOrder(order = 11)]
        [PrintOrder(order = 2)]
        [ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.  If an invalid character is entered, there will be an error shown after you import your data. ")]
        [Required]
        string RECIPIENTS_name_1_
        { get; set; }

        /// <summary>
        /// Unlike the first name, this field has no Required, so null or empty passes
        /// DataAnnotations validation.
        /// </summary>
        [IRecipient("LastName")]
        [ImportExportColumnName("Recipient's last name")]
        [SbaPrintColumnName("R-Last name/Company")]
        [MaxLength(250)]
        [DisplayOrder(order = 12)]
        [PrintOrder(order = 1)]
        [ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.  If an invalid character is entered, there will be an error shown after you import your data.   If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank.")]
        string RECIPIENTS_name_2_
        { get; set; }

        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [SbaPrintColumnName("R-Addr line 1")]
        [MaxLength(250)]
        [DisplayOrder(order = 13)]
        [PrintOrder(order = 3)]
        [ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters.")]
        [Required]
        string RECIPIENTS_street_address_1_
        { get; set; }

        [IRecipient("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
        [DisplayOrder(order = 14)]
        [PrintOrder(order = 4)]
        [ImportExportExampleData("Recipient's Address 2 may contain between 1 and 40 characters.")]
        string RECIPIENTS_street_address_2_
        { get; set; }

        [IRecipient("City")]
        [ImportExportColumnName("City or town")]
        [SbaPrintColumnName("R-City")]
        [MaxLength(60)]
        [DisplayOrder(order = 15)]
        [PrintOrder(order = 5)]
        [ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [Required]
        string RECIPIENTS_city_
        { get; set; }

        [IRecipient("State")]
        [ImportExportColumnName("State or province")]
        [SbaPrintColumnName("R-State")]
        [MaxLength(25)]
        [ForceUppercase]
        [DisplayOrder(order = 16)]
        [PrintOrder(order = 6)]
        [ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
        [Required]
        string RECIPIENTS_state_
        { get; set; }

        /// <summary>
        /// Like the payer country, this field carries a DefaultValue of "US" that the attribute
        /// does not apply by itself, and it is optional under Required. Its print order of 8
        /// follows the postal code at 7, which reverses their display order.
        /// </summary>
        [IRecipient("Country")]
        [ImportExportColumnName("Country")]
        [SbaPrintColumnName("R-Country")]
        [MaxLength(100)]
        [DefaultValue("US")]
        [ForceUppercase]
        [DisplayOrder(order = 17)]
        [PrintOrder(order = 8)]
        [ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
        string RECIPIENTS_country_
        { get; set; }

        [IRecipient("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [SbaPrintColumnName("R-Zip")]
        [MaxLength(15)]
        [DisplayOrder(order = 18)]
        [PrintOrder(order = 7)]
        [ImportExportExampleData("Recipient's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [Required]
        string RECIPIENTS_postal_code_
        { get; set; }

        /// <summary>
        /// MaxLength here is 250, against 50 on the payer email. Neither email field is Required,
        /// and neither has an SbaPrintColumnName. Print order 52 is the highest value used, so this
        /// field comes last when sorting by print order.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [MaxLength(250)]
        [DisplayOrder(order = 19)]
        [PrintOrder(order = 52)]
        [ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed. ")]
        string Recipient_email_
        { get; set; }

        /// <summary>
        /// This field is optional, unlike the Required payer telephone, and its MaxLength(25) is
        /// wider than the payer's 15.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [SbaPrintColumnName("R-Phone")]
        [MaxLength(25)]
        [DisplayOrder(order = 20)]
        [PrintOrder(order = 9)]
        [ImportExportExampleData("If entered, Recipient's Phone must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
         string Recipient_phone_
         { get; set; }

        /// <summary>
        /// The amounts are nullable decimals with no length attribute. Required rejects only null,
        /// so 0m passes and so does any other non-null amount. The box amounts from here on print
        /// in one run from 12 upward, in the same order as they display.
        /// </summary>
        [ImportExportColumnName("1 Rents")]
        [SbaPrintColumnName("Box 1 amt")]
        [DisplayOrder(order = 21)]
        [PrintOrder(order = 12)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Rents_
        { get; set; }

        [ImportExportColumnName("2 Royalties")]
        [SbaPrintColumnName("Box 2 amt")]
        [DisplayOrder(order = 22)]
        [PrintOrder(order = 13)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Royalties_
        { get; set; }

        [ImportExportColumnName("3 Other income")]
        [SbaPrintColumnName("Box 3 amt")]
        [DisplayOrder(order = 23)]
        [PrintOrder(order = 14)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Other_income_
        { get; set; }

        [ImportExportColumnName("4 Federal income tax withheld")]
        [SbaPrintColumnName("Box 4 amt")]
        [DisplayOrder(order = 24)]
        [PrintOrder(order = 15)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Federal_tax_withheld_
        { get; set; }

        [ImportExportColumnName("5 Fishing boat proceeds")]
        [SbaPrintColumnName("Box 5 amt")]
        [DisplayOrder(order = 25)]
        [PrintOrder(order = 16)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Fishing_boat_proceeds_
        { get; set; }

        [ImportExportColumnName("6 Medical and health care payments")]
        [SbaPrintColumnName("Box 6 amt")]
        [DisplayOrder(order = 26)]
        [PrintOrder(order = 17)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Medical_and_health_
        { get; set; }

        /// <summary>
        /// This is a nullable bool under Required: true and false both pass, and only null fails.
        /// The checkbox keeps its place in the box sequence, with display 27 and print 18, between
        /// the amounts on either side.
        /// </summary>
        [ImportExportColumnName("7 Payer made direct sales totaling $5,000 or more of consumer products to recipient for resale")]
        [SbaPrintColumnName("Box 7 CB")]
        [DisplayOrder(order = 27)]
        [PrintOrder(order = 18)]
        [ImportExportExampleData("This field must say FALSE to leave the box unchecked.  It must say TRUE if the box is to be checked.  Blank = FALSE.")]
        [Required]
        bool? Payer_made_direct_
        { get; set; }

        /// <summary>
        /// Only the example text differs from the neighbouring amounts. The attributes have the
        /// same shape: nullable, Required, and no length limit.
        /// </summary>
        [ImportExportColumnName("8 Substitute payments in lieu of dividends or interest")]
        [SbaPrintColumnName("Box 8 amt")]
        [DisplayOrder(order = 28)]
        [PrintOrder(order = 19)]
        [ImportExportExampleData("Currency values 999.99")]
        [Required]
        decimal? Substitute_payments_
        { get; set; }

        [ImportExportColumnName("9 Crop insurance proceeds")]
        [SbaPrintColumnName("Box 9 amt")]
        [DisplayOrder(order = 29)]
        [PrintOrder(order = 20)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Crop_insurance_proceeds_
        { get; set; }

        [ImportExportColumnName("10 Gross proceeds paid to an attorney")]
        [SbaPrintColumnName("Box 10 amt")]
        [DisplayOrder(order = 30)]
        [PrintOrder(order = 21)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Gross_proceeds_paid_
        { get; set; }

        [ImportExportColumnName("11 Fish purchased for resale")]
        [SbaPrintColumnName("Box 11 amt")]
        [DisplayOrder(order = 31)]
        [PrintOrder(order = 22)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Fish_purchased_resale_
        { get; set; }

        [ImportExportColumnName("12 Section 409A deferrals")]
        [SbaPrintColumnName("Box 12 amt")]
        [DisplayOrder(order = 32)]
        [PrintOrder(order = 23)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? Section_409A_deferrals_
        { get; set; }

        /// <summary>
        /// Column "13" is printed at order 11, ahead of all the box amounts (12 onward), while its
        /// display order of 33 keeps it in column sequence.
        /// </summary>
        [ImportExportColumnName("13 FATCA filing requirement")]
        [SbaPrintColumnName("Fatca")]
        [DisplayOrder(order = 33)]
        [PrintOrder(order = 11)]
        [ImportExportExampleData("Enter TRUE to have FATCA filing requirement box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [Required]
        bool? FATCA_filing_requirement_
        { get; set; }

        [ImportExportColumnName("14 Excess golden parachute payments")]
        [SbaPrintColumnName("Box 13 amt")]
        [DisplayOrder(order = 34)]
        [PrintOrder(order = 24)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [Required]
        decimal? Excess_golden_parachute_
        { get; set; }

        [ImportExportColumnName("15 Nonqualified deferred compensation")]
        [SbaPrintColumnName("Box 14 amt")]
        [DisplayOrder(order = 35)]
        [PrintOrder(order = 25)]
        [ImportExportExampleData("Currency values 999.99")]
        [Required]
        decimal? Nonqualified_deferred_compensation_
        { get; set; }

        /// <summary>
        /// This begins the first of two state lines, A and B, each made of a filing flag, tax
        /// withheld, state code, payer state number and state income. The B line repeats the A
        /// line's column names, so the pairs differ only by property name and order values.
        /// </summary>
        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(order = 36)]
        [PrintOrder(order = 28)]
        [ImportExportExampleData("You may enter up to two states per 1099-MISC form. If we support the state, and you want us to file this first entry directly with the state, enter TRUE. If not, enter FALSE or leave this field blank.   States supported include: DC, GA, IL, KS, MI, NC, OR, RI, VA, VT, and WI")]
        [Required]
        bool? State_filing_a_
        { get; set; }

        /// <summary>
        /// Tax withheld for lines A and B print next to each other at 26 and 27. The other line
        /// fields are split apart: codes at 30 and 32, state numbers at 31 and 33, incomes at 45
        /// and 46, and filing flags at 28 and 47.
        /// </summary>
        [ImportExportColumnName("16 State tax withheld")]
        [SbaPrintColumnName("Box 15 amt Line 1")]
        [DisplayOrder(order = 37)]
        [PrintOrder(order = 26)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? State_tax_withheld_A_
        { get; set; }

        /// <summary>
        /// This field is Required and upper-cased through ForceUppercase, and unlike the address
        /// state fields it carries no MaxLength.
        /// </summary>
        [ImportExportColumnName("17 State")]
        [SbaPrintColumnName("Box 16 state Line 1")]
        [DisplayOrder(order = 38)]
        [PrintOrder(order = 30)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters. ")]
        [Required]
        [ForceUppercase]
        string StatePayers_state_a1_
        { get; set; }

        /// <summary>
        /// MaxLength(40) is the length limit the attributes carry for the payer's state number on
        /// line A; line B uses the same limit.
        /// </summary>
        [ImportExportColumnName("17 Payer's State No.")]
        [SbaPrintColumnName("Box 16 ID number Line 1")]
        [MaxLength(40)]
        [DisplayOrder(order = 39)]
        [PrintOrder(order = 31)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20. ")]
        [Required]
        string StatePayers_state_no_A_
        { get; set; }

        [ImportExportColumnName("18 State Income")]
        [SbaPrintColumnName("Box 17 amt Line 1")]
        [DisplayOrder(order = 40)]
        [PrintOrder(order = 45)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [Required]
        decimal? State_income_A_
        { get; set; }

        /// <summary>
        /// This is the second line's flag. It is not the same property as State_filing_a_ despite
        /// the identical column name, and it prints much later (47 against 28).
        /// </summary>
        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(order = 41)]
        [PrintOrder(order = 47)]
        [ImportExportExampleData("You may enter up to two states per 1099-MISC form. If we support the state, and you want us to file this second entry directly with the state, enter TRUE. If not, Enter FALSE or leave this field blank.   States supported include: DC, GA, IL, KS, MI, NC, OR, RI, VA, VT, and WI")]
        [Required]
        bool? State_filing_b_
        { get; set; }

        [ImportExportColumnName("16 State tax withheld")]
        [SbaPrintColumnName("Box 15 amt Line 2")]
        [DisplayOrder(order = 42)]
        [PrintOrder(order = 27)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? State_tax_withheld_B_
        { get; set; }

        [ImportExportColumnName("17 State")]
        [SbaPrintColumnName("Box 16 state Line 2")]
        [DisplayOrder(order = 43)]
        [PrintOrder(order = 32)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters. ")]
        [Required]
        [ForceUppercase]
        string StatePayers_state_b1_
        { get; set; }

        [ImportExportColumnName("17 Payer's State No.")]
        [SbaPrintColumnName("Box 16 ID number Line 2")]
        [MaxLength(40)]
        [DisplayOrder(order = 44)]
        [PrintOrder(order = 33)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20. ")]
        [Required]
        string StatePayers_state_no_B_
        { get; set; }

        [ImportExportColumnName("18 State Income")]
        [SbaPrintColumnName("Box 17 amt line 2")]
        [DisplayOrder(order = 45)]
        [PrintOrder(order = 46)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12. ")]
        [Required]
        decimal? State_income_B_
        { get; set; }

        /// <summary>
        /// Because the field is Required, an empty or whitespace-only account number fails
        /// validation. MaxLength(20) accepts 20 characters and rejects 21.
        /// </summary>
        [ImportExportColumnName("Account number (see instructions)")]
        [SbaPrintColumnName("Account number")]
        [MaxLength(20)]
        [DisplayOrder(order = 46)]
        [PrintOrder(order = 10)]
        [ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters. ")]
        [Required]
        string Account_number_
        { get; set; }

        /// <summary>
        /// A C# identifier cannot start with a digit, so the property name begins with an
        /// underscore.
        /// </summary>
        [ImportExportColumnName("2nd TIN not.")]
        [SbaPrintColumnName("2nd TIN notice")]
        [DisplayOrder(order = 47)]
        [PrintOrder(order = 44)]
        [ImportExportExampleData("This field must say FALSE if this is the first time you are sending this return.  It must say TRUE if this is a 2nd TIN notice.  Blank = FALSE.")]
        [Required]
        bool? _2nd_TIN_not_
        { get; set; }

        /// <summary>
        /// This flag is not Required, so null passes, whereas the Required checkbox fields above
        /// reject null.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [SbaPrintColumnName("Corrected CB")]
        [DisplayOrder(order = 48)]
        [PrintOrder(order = 43)]
        [ImportExportExampleData("Enter True if this is a corrected form for a previously submitted 1099-MISC for this recipient.   Blank=FALSE")]
        bool? CORRECTED_
        { get; set; }

        /// <summary>
        /// This property is read-only through this interface: with no setter, code holding only
        /// I_1099_MISC can read it but cannot assign it, and the implementer supplies the value.
        /// Required still applies on validation, and MaxLength(70) bounds the text the
        /// implementation returns.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(order = 49)]
        [PrintOrder(order = 50)]
        [MaxLength(70)]
        [ImportExportExampleData("")]
        [Required]
        string PAYERS_city_state_country_zip_ { get; }

        /// <summary>
        /// It has the same shape as the payer's read-only field, with display order 50 and print
        /// order 51, directly after it in both orders.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(order = 50)]
        [PrintOrder(order = 51)]
        [MaxLength(70)]
        [ImportExportExampleData("")]
        [Required]
        string RECIPIENTS_city_state_country_zip_ { get; }

        /// <summary>
        /// The default string is two characters, matching MaxLength(2). As with the country fields,
        /// DefaultValue does not assign it, and the field is not Required.
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(order = 51)]
        [PrintOrder(order = 29)]
        [DefaultValue("22")]
        [MaxLength(2)]
        [ImportExportExampleData("")]
        string Calendar_year_ 
        { get; set; }

        /// <summary>
        /// This is an optional nullable flag. Its display order of 52 is the last, and its print
        /// order of 49 sits between the payer email at 48 and the payer read-only field at 50.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(order = 52)]
        [PrintOrder(order = 49)]
        [ImportExportExampleData("")]
        bool? VOID_
        { get; set; }
    }
}
