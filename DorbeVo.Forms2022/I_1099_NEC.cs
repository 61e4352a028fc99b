/*
 * Declares one 2022 1099-NEC record as a single interface, where each property's behaviour comes
 * from attributes rather than code. Those attributes give import/export column titles and help
 * text, a DisplayOrder that runs without gaps from 0 to 40, print column names, and the standard
 * DataAnnotations Required and MaxLength checks. Payer fields come first, then recipient fields,
 * then the boxed amounts, then two parallel state lines marked A and B, then form flags.
 * Implementers hold the values. The two combined address properties expose only getters, so their
 * text comes from the implementer rather than from assignment through this interface.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
namespace DorbeVo.Forms2022
{
    /// <summary>
    /// FormYear and FormType tie the whole interface to the 2022 1099-NEC. This DisplayOrder(2)
    /// applies to the interface as a whole, separate from the per-property DisplayOrder values
    /// below.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1099-NEC")]
    [ImportExportTitle("1099-NEC")]
    [DisplayOrder(2)]
    public interface I_1099_NEC : IId
    {
        /// <summary>
        /// This is the only method in the interface and the only member with no attributes, so
        /// nothing here constrains what the returned list holds.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// MaxLength(11) fits the longest hyphenated form in the help text: SSN XXX-XX-XXXX is 9
        /// digits plus 2 hyphens, giving 11, while EIN XX-XXXXXXX is 10 and the bare form is 9.
        /// Required is the DataAnnotations rule, so null, empty or whitespace-only strings fail
        /// validation.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Payer's TIN")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an  EIN XX-XXXXXXX,  SSN XXX-XX-XXXX,  or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("P-TIN")]
        [Required]
        [MaxLength(11)]
        string PAYERS_TIN_ { get; set; }

        /// <summary>
        /// Every property in this interface uses PrintOrder(0), so print order never tells fields
        /// apart. The SbaPrintColumnName values use a P- prefix for payer fields and R- for
        /// recipient fields.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Payer's name")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1")]
        [Required]
        [MaxLength(250)]
        string PAYERS_name_1_ { get; set; }

        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        string PAYERS_street_address_1_ { get; set; }

        /// <summary>
        /// This is the first payer field without Required, so a blank second address line passes
        /// validation. MaxLength is checked only when a value is present.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address Line 2 can contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        string PAYERS_street_address_2_ { get; set; }

        [IPayer("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
        [Required]
        [MaxLength(60)]
        string PAYERS_city_ { get; set; }

        /// <summary>
        /// ForceUppercase appears on the payer and recipient state and country codes and on the two
        /// box 6 state codes, which are the fields whose help text asks for letter codes.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("P-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string PAYERS_state_ { get; set; }

        /// <summary>
        /// The System.ComponentModel DefaultValue attribute only records "US" as metadata. It does
        /// not assign the property, so the default takes effect only where other code reads the
        /// attribute.
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("P-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string PAYERS_country_ { get; set; }

        /// <summary>
        /// A 9-digit ZIP with the optional hyphen after the fifth digit is 10 characters, which
        /// fits within MaxLength(15).
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("P-Zip")]
        [Required]
        [MaxLength(15)]
        string PAYERS_ZIP_code_ { get; set; }

        /// <summary>
        /// Ten digits with hyphens in the usual 3-3-4 grouping come to 12 characters, which fits
        /// within MaxLength(25).
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters.  You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("P-Phone")]
        [Required]
        [MaxLength(25)]
        string PAYERS_telephone_no_ { get; set; }

        /// <summary>
        /// Payer email has neither Required nor SbaPrintColumnName, unlike every payer field before
        /// it, so it is optional and has no print column name.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string Payer_email_ { get; set; }

        /// <summary>
        /// The recipient block mirrors the payer block from DisplayOrder 10 onward. It reuses
        /// several identical ImportExportColumnName titles, such as Street address 1, City or town,
        /// Country and Telephone no.; only the property names, DisplayOrder values and IRecipient
        /// keys differ between the two blocks.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Recipient's TIN")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an  EIN XX-XXXXXXX,  SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("R-TIN")]
        [Required]
        [MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }

        [IRecipient("FirstName")]
        [ImportExportColumnName("Recipient's first name")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-First name")]
        [MaxLength(250)]
        string RECIPIENTS_first_name_ { get; set; }

        /// <summary>
        /// Neither name is Required. Its print column name covers a company name as well as a last
        /// name.
        /// </summary>
        [IRecipient("LastName")]
        [ImportExportColumnName("Recipient's last name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank.")]
        [SbaPrintColumnName("R-Last Name/Company")]
        [MaxLength(250)]
        string RECIPIENTS_last_name_ { get; set; }

        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required]
        [MaxLength(250)]
        string RECIPIENTS_street_address_1_ { get; set; }

        [IRecipient("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
        string RECIPIENTS_street_address_2_ { get; set; }

        [IRecipient("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required]
        [MaxLength(60)]
        string RECIPIENTS_city_ { get; set; }

        [IRecipient("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string RECIPIENTS_state_ { get; set; }

        [IRecipient("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string RECIPIENTS_country_ { get; set; }

        [IRecipient("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient 's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required]
        [MaxLength(15)]
        string RECIPIENTS_ZIP_ { get; set; }

        /// <summary>
        /// Email and phone swap order compared with the payer block: here email is DisplayOrder 19
        /// and phone is 20, while the payer has phone at 8 and email at 9. Neither recipient
        /// contact field is Required.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed. ")]
        [MaxLength(250)]
        string Recipient_email_ { get; set; }

        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("If entered, Recipient's Phone Number must contain 10 numeric characters.   You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("R-Phone")]
        [MaxLength(25)]
        string Recipient_phone_ { get; set; }

        /// <summary>
        /// Amounts are decimal?, so a missing value is null, and Required fails on null. That means
        /// box 1 must be supplied, though zero passes. Decimals get no MaxLength; the 12-character
        /// limit appears only in the help text.
        /// </summary>
        [ImportExportColumnName("1 Nonemployee compensation")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 1 amt")]
        [Required]
        decimal? Nonemployee_compensation_ { get; set; }

        /// <summary>
        /// Box 2 is a checkbox flag of type bool? without Required, so the attributes here accept
        /// null as well as true and false.
        /// </summary>
        [ImportExportColumnName("2 Payer made direct sales totaling $5,000 or more of consumer products to recipient for resale")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to have box checked. Enter FALSE to leave the box unchecked.")]
        [SbaPrintColumnName("Box 2 CB")]
        bool? Payer_sales_5000_more { get; set; }

        /// <summary>
        /// Column titles keep the printed box numbers, so this is box 4, and no property carries a
        /// box 3 title.
        /// </summary>
        [ImportExportColumnName("4 Federal income tax withheld")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 4 amt")]
        [Required]
        decimal? Federal_tax_withheld_ { get; set; }

        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("You may enter up to two states per 1099-NEC form. If we support the state, and you want us to file this first entry directly with the state, enter TRUE. If not, enter FALSE or leave this field blank.   States supported include: DC, GA, KS, MI, NC, OR, VA, VT, and WI")]
        bool? State_filing_a_ { get; set; }

        [ImportExportColumnName("5 State tax withheld")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 5 amt Line 1")]
        [Required]
        decimal? State_tax_withheld_A_ { get; set; }

        /// <summary>
        /// This state code has Required and ForceUppercase but no MaxLength, unlike the payer and
        /// recipient state fields, which cap at 25.
        /// </summary>
        [ImportExportColumnName("6 State")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 6 state Line 1")]
        [Required]
        [ForceUppercase]
        string StatePayers_state_a1_ { get; set; }

        /// <summary>
        /// MaxLength(20) matches the 20-character limit given in the help text.
        /// </summary>
        [ImportExportColumnName("6 Payer's state no.")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 6 ID number Line 1")]
        [Required]
        [MaxLength(20)]
        string StatePayers_state_no_A_ { get; set; }

        [ImportExportColumnName("7 State income")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 7 amt Line 1")]
        [Required]
        decimal? State_income_A_ { get; set; }

        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("You may enter up to two states per 1099-NEC form. If we support the state, and you want us to file this first entry directly with the state, enter TRUE. If not, enter FALSE or leave this field blank.   States supported include: DC, GA, KS, MI, NC, OR, VA, VT, and WI")]
        bool? State_filing_b_ { get; set; }

        [ImportExportColumnName("5 State tax withheld")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 5 amt Line 2")]
        decimal? State_tax_withheld_B_ { get; set; }

        [ImportExportColumnName("6 State")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 6 state Line 2")]
        [ForceUppercase]
        string StatePayers_state_b1_ { get; set; }

        [ImportExportColumnName("6 Payer's state no.")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 6 ID number Line 2")]
        [MaxLength(20)]
        string StatePayers_state_no_B_ { get; set; }

        [ImportExportColumnName("7 State income")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 7 amt line 2")]
        decimal? State_income_B_ { get; set; }

        /// <summary>
        /// Account number is Required and limited to 20 characters, the same cap as the two state
        /// numbers.
        /// </summary>
        [ImportExportColumnName("Account number (see instructions)")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters.")]
        [SbaPrintColumnName("Account number")]
        [Required]
        [MaxLength(20)]
        string Account_number_ { get; set; }

        /// <summary>
        /// The name starts with an underscore because a C# identifier cannot begin with a digit.
        /// </summary>
        [ImportExportColumnName("2nd TIN not.")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say FALSE if this is the first time you are sending this return. It must say TRUE if this is a 2nd TIN notice.  Blank = FALSE.")]
        [SbaPrintColumnName("2nd TIN notice")]
        [Required]
        bool? _2nd_TIN_not_ { get; set; }

        /// <summary>
        /// CORRECTED_ and VOID_ are the two status flags. Only CORRECTED_ carries Required and a
        /// print column name.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-NEC for this recipient.   Blank=FALSE")]
        [SbaPrintColumnName("Corrected CB")]
        [Required]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// The interface exposes only a getter, so code working through I_1099_NEC cannot assign
        /// this value and each implementer must produce it. MaxLength(78) bounds the combined city,
        /// state, country and ZIP line, and its help text is empty.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(78)]
        string PAYERS_city_state_country_zip_ { get; }

        /// <summary>
        /// The recipient counterpart allows 80 characters, two more than the payer's 78.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(80)]
        string RECIPIENTS_city_state_country_zip_ { get; }

        /// <summary>
        /// DefaultValue("22") with MaxLength(2) keeps the last two digits of the 2022 FormYear. As
        /// with Country, the default is metadata only and is not assigned automatically.
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [DefaultValue("22")]
        [MaxLength(2)]
        string Calendar_year_ { get; set; }

        /// <summary>
        /// VOID_ has no Required, no print column name and empty help text, so the attributes
        /// accept null here as well as true and false.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }

    }


}
