
/*
 * Declares one 2022 1099-NEC record as an interface with no logic, where each property's handling
 * comes from attributes: import/export column titles and help text, display order, print column
 * names, required marks and length caps. Properties run from payer details to recipient details,
 * then the boxed amounts, then two parallel state lines suffixed A and B, then form status flags.
 * DisplayOrder rises from 0 to 40 with no gaps. Implementers hold the values, and the two combined
 * city-state-country-zip properties have only getters, so implementers must produce that text.
 * Whatever code reads these attributes decides how the metadata is enforced.
 */
namespace DorbeVo.Forms2022
{
    using System.Collections.Generic;

    /// <summary>
    /// These type-level attributes tie the whole interface to the 2022 1099-NEC; this
    /// DisplayOrder(2) ranks the interface itself and is separate from the per-property
    /// DisplayOrder values below.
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
        /// nothing here constrains what the returned list holds or when it should be called.
        /// </summary>
        List<string> StateFilingList();

        #region Payer Section 

        /// <summary>
        /// MaxLength(11) fits the longest form the help text allows: SSN XXX-XX-XXXX is 9 digits
        /// plus 2 hyphens, giving 11, while EIN XX-XXXXXXX is 10 and the bare 9-digit form is 9.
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
        /// Every property uses PrintOrder(0), so print order never tells fields apart. The
        /// SbaPrintColumnName values use a P- prefix for payer fields and R- for recipient fields.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Payer's name")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1")]
        [Required]
        [MaxLength(250)]
        string PAYERS_name_1_ { get;  set; }

        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        string PAYERS_street_address_1_ { get;  set; }

        /// <summary>
        /// This is the first payer field without Required, so a blank second address line is
        /// allowed; its MaxLength still caps any value given.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 2 may  contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        string PAYERS_street_address_2_ { get;  set; }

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
        /// ForceUppercase marks the payer and recipient state and country codes and both box 6
        /// state codes, which are the fields whose help text asks for letter codes. The
        /// 25-character cap is wider than the 2 letters the help text requests.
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
        /// DefaultValue records "US" only as metadata. An interface property holds no initial
        /// value, so the default applies only where code reads the attribute.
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
        /// A 9-digit ZIP with the optional hyphen after the fifth digit comes to 10 characters,
        /// which fits within MaxLength(15).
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
        /// Ten digits hyphenated in the usual 3-3-4 grouping come to 12 characters, which fits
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
        string PAYERS_telephone_no_ { get;  set; }

        /// <summary>
        /// Payer email has neither Required nor SbaPrintColumnName, unlike every payer field before
        /// it, so it is optional and has no print column.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string Payer_email_ { get;  set; }

        #endregion

        #region Recipient Section

        /// <summary>
        /// The recipient block mirrors the payer block from DisplayOrder 10 onward and reuses
        /// column titles such as Street address 1, City or town, Country and Telephone no. The
        /// titles alone therefore do not separate the two blocks; the IRecipient keys, property
        /// names and DisplayOrder values do.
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
        /// Neither recipient name is Required, and the print column name covers a company name as
        /// well as a last name, matching the help text's single-name case.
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

        #endregion

        #region Federal Election
        /// <summary>
        /// Email and phone swap order compared with the payer block: here email is 19 and phone is
        /// 20, while the payer has phone at 8 and email at 9. Neither recipient contact field is
        /// Required.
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
        /// Amounts are decimal?, so a missing value is null, and Required marks box 1 as one that
        /// must be supplied. A value of zero is still a value. Decimals carry no MaxLength, so the
        /// 12-character limit exists only in the help text.
        /// </summary>
        [ImportExportColumnName("1 Nonemployee compensation")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 1 amt")]
        [Required]
        decimal? Nonemployee_compensation_ { get; set; }

        /// <summary>
        /// This box 2 checkbox is bool? without Required, so null is allowed alongside true and
        /// false.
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

        #region State IF
        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("You may enter up to two states per 1099-NEC form. If we support the state, and you want us to file this first entry directly with the state, enter TRUE.   If not, enter FALSE or leave this field blank.   States supported include: DC, DE, GA, KS, LA, MI, MN, MS, NC, ND, OR, UT, VA, VT, and WI")]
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
        /// recipient state fields, which are capped at 25.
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

        /// <summary>
        /// This flag starts line B and, like line A's flag, is bool? without Required.
        /// </summary>
        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("You may enter up to two states per 1099-NEC form. If we support the state, and you want us to file this first entry directly with the state, enter TRUE.   If not, enter FALSE or leave this field blank.   States supported include: DC, DE, GA, KS, LA, MI, MN, MS, NC, ND, OR, UT, VA, VT, and WI")]
        bool? State_filing_b_ { get; set; }

        /// <summary>
        /// None of line B's amount, state or number fields is Required, so a second state line can
        /// be left empty while line A's tax, state, number and income stay required.
        /// </summary>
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
        #endregion

        /// <summary>
        /// Account number is Required and capped at 20 characters, the same cap as the two payer
        /// state numbers.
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
        /// CORRECTED_ and VOID_ are the two status flags; only CORRECTED_ carries Required and a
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
        /// The interface exposes only a getter, so code working through this interface cannot
        /// assign the value and each implementer must produce it. MaxLength(78) bounds the combined
        /// city, state, country and ZIP line, and its help text is empty.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(78)]
        string PAYERS_city_state_country_zip_ { get; }
        
        /// <summary>
        /// The recipient counterpart allows 80 characters, two more than the payer's 78, and is
        /// likewise read-only through this interface.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(80)]
        string RECIPIENTS_city_state_country_zip_ { get; }

        /// <summary>
        /// DefaultValue("22") with MaxLength(2) holds the last two digits of the interface's
        /// FormYear(2022). Like the country defaults, it is metadata and is not assigned
        /// automatically.
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [DefaultValue("22")]
        [MaxLength(2)]
        string Calendar_year_ { get; set; }

        /// <summary>
        /// VOID_ has no Required, no print column name and empty help text, so null is allowed here
        /// as well as true and false.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }

        #endregion
    }
}
