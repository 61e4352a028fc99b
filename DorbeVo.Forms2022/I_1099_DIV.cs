/*
 * Declares the 2022 1099-DIV record as a contract of properties with no logic of its own. Its
 * attributes carry each field's rules: import/export column heading, example text, display and
 * print order, print label, payer or recipient key, and DataAnnotations Required and MaxLength
 * limits. Amounts are nullable decimals and checkboxes are nullable bools, so null means the value
 * was not supplied. Boxes 14 to 16 appear twice, once for each of two state lines. Two get-only
 * combined address properties close the list.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using System.Linq.Expressions;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// Type-level attributes tie the contract to form type "1099-DIV" and year 2022, with
    /// DisplayOrder(3) placing it among other forms. Every implementer must also satisfy IId.
    /// StateFilingList is declared as a method, so it carries no column attributes and sits outside
    /// the DisplayOrder sequence of the properties below.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1099-DIV")]
    [ImportExportTitle("1099-DIV")]
    [DisplayOrder(3)]
    public interface I_1099_DIV : IId
    {
        /// <summary>Get a list of state filings</summary>
        List<string> StateFilingList();

        /// <summary>
        /// MaxLength(11) fits all three shapes in the example text: 9 bare digits, an EIN
        /// XX-XXXXXXX (10 characters) or an SSN XXX-XX-XXXX (11 characters). Required under
        /// DataAnnotations defaults rejects null, empty and whitespace-only strings. This property
        /// shares DisplayOrder 0 with Calendar_year_, so that value alone does not order the two.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Payer's TIN"),
         DisplayOrder(0), PrintOrder(0),
         ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX."),
         SbaPrintColumnName("P-TIN"),
         Required, MaxLength(11)]
        string PAYERS_TIN_ { get; set; }

        /// <summary>
        /// DefaultValue("22") is the last two digits of FormYear(2022), and MaxLength(2) holds
        /// exactly that. DefaultValueAttribute is only metadata and does not fill the property
        /// itself. The field is not Required, and its example text is empty.
        /// </summary>
        [ImportExportColumnName("Calendar Year"),
         DisplayOrder(0), PrintOrder(0),
         ImportExportExampleData(""),
         DefaultValue("22"), MaxLength(2)]
          string Calendar_year_ { get; set; }

        /// <summary>
        /// The IPayer and IRecipient keys pair fields across the two parties. The first address
        /// line uses "StreetAddress" for the payer but "StreetAddress1" for the recipient, so code
        /// matching on these keys must use each key exactly as written.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Payer's name"),
         DisplayOrder(1), PrintOrder(0),
         ImportExportExampleData("Payer's Name must contain between 1 and 40 characters."),
         SbaPrintColumnName("P-Name 1"),
         Required,
         MaxLength(40)]
        string PAYERS_name_1_ { get; set; }

        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1"),
         DisplayOrder(2), PrintOrder(0),
         ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters."),
         SbaPrintColumnName("P-Addr Line 1"),
         Required,
         MaxLength(40)]
        string PAYERS_street_address_1_ { get; set; }

        /// <summary>
        /// The payer's second address line is Required, so an empty value fails DataAnnotations
        /// validation. The recipient's second line further down has no Required and may be left
        /// empty.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2"),
         DisplayOrder(3), PrintOrder(0),
         ImportExportExampleData("Payer's Address 2 may  contain between 1 and 40 characters."),
         SbaPrintColumnName("P-Addr Line 2"),
         Required,
         MaxLength(40)]
        string PAYERS_street_address_2_ { get; set; }

        /// <summary>
        /// MaxLength(60) is the only length limit applied. No attribute here expresses the
        /// character restrictions given in the example text.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("City or town"),
         DisplayOrder(4), PrintOrder(0),
         ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc."),
         SbaPrintColumnName("P-City"),
         Required,
         MaxLength(60)]
        string PAYERS_city_ { get; set; }

        /// <summary>
        /// ForceUppercase and MaxLength(25) are the attributes applied. The two-letter rule in the
        /// example text is carried only as text.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or province"),
         DisplayOrder(5), PrintOrder(0),
         ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes."),
         SbaPrintColumnName("P-State"),
         Required,
         ForceUppercase,
         MaxLength(25)]
        string PAYERS_state_ { get; set; }

        /// <summary>
        /// The country field combines DefaultValue("US"), ForceUppercase and MaxLength(100). The
        /// default is metadata, so an implementation or importer must apply it for a blank value to
        /// become "US".
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName("Country"),
         DisplayOrder(6), PrintOrder(0),
         ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below."),
         SbaPrintColumnName("P-Country"),
         Required,
         DefaultValue("US"),
         ForceUppercase,
         MaxLength(100)]
        string PAYERS_country_ { get; set; }

        /// <summary>
        /// A 9-digit ZIP with a hyphen, such as 12345-6789, is 10 characters. That fits within
        /// MaxLength(15), which also leaves room for longer foreign codes.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code"),
         DisplayOrder(7), PrintOrder(0),
         ImportExportExampleData("Payer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."),
         SbaPrintColumnName("P-Zip"),
         Required,
         MaxLength(15)]
        string PAYERS_postal_code_ { get; set; }

        /// <summary>
        /// Ten digits with hyphens, such as 555-555-5555, take 12 characters, well under
        /// MaxLength(25). The example text says hyphens are inserted after import when they are
        /// absent.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no."),
         DisplayOrder(8), PrintOrder(0),
         ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import."),
         SbaPrintColumnName("P-Phone"),
         Required,
         MaxLength(25)]
        string PAYERS_telephone_no_ { get; set; }

        /// <summary>
        /// The payer email has no Required, so null or empty passes; MaxLength(250) is its only
        /// limit. Like the recipient email, it has no SbaPrintColumnName.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email"),
         DisplayOrder(9), PrintOrder(0),
         ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol."),
         MaxLength(250)]
        string Payer_email_ { get; set; }

        /// <summary>
        /// The recipient TIN carries the same Required and MaxLength(11) rules as the payer TIN,
        /// covering the same three formats.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Recipient's TIN"),
         DisplayOrder(10), PrintOrder(0),
         ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX."),
         SbaPrintColumnName("R-TIN"),
         Required,
         MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }

        /// <summary>
        /// RECIPIENTS_name_1_ carries the "FirstName" key and RECIPIENTS_name_2_ carries the
        /// "LastName" key. Both are Required with MaxLength(40).
        /// </summary>
        [IRecipient("FirstName")]
        [ImportExportColumnName("Recipient's first name"),
         DisplayOrder(11), PrintOrder(0),
         ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data."),
         SbaPrintColumnName("R-First name"),
         Required,
         MaxLength(40)]
        string RECIPIENTS_name_1_ { get; set; }

        [IRecipient("LastName")]
        [ImportExportColumnName("Recipient's last name"),
         DisplayOrder(12), PrintOrder(0),
         ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank."),
         SbaPrintColumnName("R-Last Name/Company"),
         Required,
         MaxLength(40)]
        string RECIPIENTS_name_2_ { get; set; }

        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1"),
         DisplayOrder(13), PrintOrder(0),
         ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters."),
         SbaPrintColumnName("R-Addr line 1"),
         Required,
         MaxLength(40)]
        string RECIPIENTS_street_address_1_ { get; set; }

        /// <summary>
        /// The recipient's second address line has no Required, so a missing value passes
        /// validation. MaxLength(40) still caps a supplied value.
        /// </summary>
        [IRecipient("StreetAddress2")]
        [ImportExportColumnName("Street address 2"),
         DisplayOrder(14), PrintOrder(0),
         ImportExportExampleData("Recipient's Address 2 may contain between 1 and 40 characters."),
         SbaPrintColumnName("R-Addr line 2"),
         MaxLength(40)]
        string RECIPIENTS_street_address_2_ { get; set; }

        [IRecipient("City")]
        [ImportExportColumnName("City or town"),
         DisplayOrder(15), PrintOrder(0),
         ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc."),
         SbaPrintColumnName("R-City"),
         Required,
         MaxLength(60)]
        string RECIPIENTS_city_ { get; set; }

        /// <summary>
        /// The recipient state mirrors the payer state: Required, ForceUppercase and MaxLength(25).
        /// </summary>
        [IRecipient("State")]
        [ImportExportColumnName("State or province"),
         DisplayOrder(16), PrintOrder(0),
         ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes."),
         SbaPrintColumnName("R-State"),
         Required,
         ForceUppercase,
         MaxLength(25)]
        string RECIPIENTS_state_ { get; set; }

        [IRecipient("Country")]
        [ImportExportColumnName("Country"),
         DisplayOrder(17), PrintOrder(0),
         ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes."),
         SbaPrintColumnName("R-Country"),
         Required,
         DefaultValue("US"),
         ForceUppercase,
         MaxLength(100)]
        string RECIPIENTS_country_ { get; set; }

        [IRecipient("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code"),
         DisplayOrder(18), PrintOrder(0),
         ImportExportExampleData("Recipient 's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."),
         SbaPrintColumnName("R-Zip"),
         Required,
         MaxLength(15)]
        string RECIPIENTS_postal_code_ { get; set; }

        /// <summary>
        /// The recipient phone is optional, unlike the payer phone. When a value is supplied,
        /// MaxLength(25) is its only limit.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no."),
         DisplayOrder(19), PrintOrder(0),
         ImportExportExampleData("If entered, Recipient's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import."),
         SbaPrintColumnName("R-Phone"),
         MaxLength(25)]
        string Recipient_phone_ { get; set; }

        [IRecipient("Email")]
        [ImportExportColumnName("Email"),
         DisplayOrder(20), PrintOrder(0),
         ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed."),
         MaxLength(250)]
        string Recipient_email_ { get; set; }

        /// <summary>
        /// Box amounts are decimal?. Required on a nullable decimal fails only for null, so 0
        /// passes. No range or precision attribute backs the 12-character limit in the example
        /// text.
        /// </summary>
        [ImportExportColumnName("1a Total ordinary dividends"),
         DisplayOrder(21), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 1a Amt"),
         Required]
        decimal? Total_ordinary_dividends_ { get; set; }

        [ImportExportColumnName("1b Qualified dividends"),
         DisplayOrder(22), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 1b Amt"),
         Required]
        decimal? Qualified_dividends_ { get; set; }

        /// <summary>
        /// Box 2a keeps the same Required nullable-decimal pattern. The property names from here on
        /// are used exactly as declared.
        /// </summary>
        [ImportExportColumnName("2a Total capital gain distr."),
         DisplayOrder(23), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 2a amt"),
         Required]
        decimal? capital_gain_distr_ { get; set; }

        [ImportExportColumnName("2b Unrecap. Sec. 1250 gain "),
         DisplayOrder(24), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 2b amt"),
         Required]
        decimal? Urecap_Sec_1250_ { get; set; }

        [ImportExportColumnName("2c Section 1202 gain "),
         DisplayOrder(25), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 2c amt"),
         Required]
        decimal? Section_1202_gain_ { get; set; }

        [ImportExportColumnName("2d Collectibles (28%) gain"),
         DisplayOrder(26), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 2d amt"),
         Required]
        decimal? Collectibles_gain_ { get; set; }

        /// <summary>
        /// Boxes 2e and 2f are the only amount boxes here without Required, so null passes
        /// validation for both.
        /// </summary>
        [ImportExportColumnName("2e Section 897 ordinary dividends"),
         DisplayOrder(27), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 2e amt")]
        decimal? Section_897_ordinary_dividends_ { get; set; }

        [ImportExportColumnName("2f Section 897 capital gain"),
         DisplayOrder(28), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 2f amt")]
        decimal? Section_897_capital_gain_ { get; set; }

        /// <summary>
        /// Box 3 follows the amount pattern: Required means null fails and any decimal, including 0
        /// or negatives, passes.
        /// </summary>
        [ImportExportColumnName("3 Nondividend distributions"),
         DisplayOrder(29), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 3 amt"),
         Required]
        decimal? Nondividend_distributions_ { get; set; }

        [ImportExportColumnName("4 Federal income tax withheld"),
         DisplayOrder(30), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 4 amt"),
         Required]
        decimal? Federal_tax_withheld_ { get; set; }

        [ImportExportColumnName("5 Section 199A dividends"),
         DisplayOrder(31), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 5 amt"),
         Required]
        decimal? Section_199A_dividends_ { get; set; }

        [ImportExportColumnName("6 Investment expenses"),
         DisplayOrder(32), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 6 amt"),
         Required]
        decimal? Investment_expenses_ { get; set; }

        [ImportExportColumnName("7 Foreign tax paid"),
         DisplayOrder(33), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 7 amt"),
         Required]
        decimal? Foreign_tax_paid_ { get; set; }

        /// <summary>
        /// Box 8 is a string among the amounts: Required with MaxLength(40), so an empty or
        /// whitespace-only value fails.
        /// </summary>
        [ImportExportColumnName("8 Foreign country or U.S. possession"),
         DisplayOrder(34), PrintOrder(0),
         ImportExportExampleData("Must contain between 1 and 40 characters."),
         SbaPrintColumnName("Box 8 foreign"),
         Required,
         MaxLength(40)]
        string Foreign_country_USPossession_ { get; set; }

        [ImportExportColumnName("9 Cash liquidation distributions"),
         DisplayOrder(35), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 9 amt"),
         Required]
        decimal? Cash_liquidation_distributions_ { get; set; }

        [ImportExportColumnName("10 Noncash liquidation distributions"),
         DisplayOrder(36), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 10 amt"),
         Required]
        decimal? Noncash_liquidation_distributions_ { get; set; }

        /// <summary>
        /// Box 11 is a bool? under Required, so null fails validation while both true and false
        /// pass.
        /// </summary>
        [ImportExportColumnName("11 FATCA filing requirement"),
         DisplayOrder(37), PrintOrder(0),
         ImportExportExampleData("Enter TRUE to have FATCA filing requirement box checked. Enter FALSE to leave the box unchecked. Blank = FALSE."),
         SbaPrintColumnName("Fatca"),
         Required]
        bool? FATCA_filiing_requirement_ { get; set; }

        [ImportExportColumnName("12 Exempt-interest dividends"),
         DisplayOrder(38), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 12 amt"),
         Required]
        decimal? Exempt_Interest_dividends_ { get; set; }

        /// <summary>
        /// Box 13 is the last federal amount box before the state lines begin at DisplayOrder 40.
        /// </summary>
        [ImportExportColumnName("13 Specified private activity bond interest dividends"),
         DisplayOrder(39), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 13 amt"),
         Required]
        decimal? bond_Interest_dividends_ { get; set; }

        [ImportExportColumnName("14 State"),
         DisplayOrder(40), PrintOrder(0),
         ImportExportExampleData("State Code must contain only 2 alpha characters."),
         SbaPrintColumnName("Box 14 State Line 1"),
         Required,
         ForceUppercase]
        string StatePayers_state_a1_ { get; set; }

        /// <summary>
        /// The state ID number is capped by MaxLength(20) and is Required, matching the
        /// 20-character limit in the example text.
        /// </summary>
        [ImportExportColumnName("15 State identification no."),
         DisplayOrder(41), PrintOrder(0),
         ImportExportExampleData("Maximum alpha-numeric characters allowed is 20."),
         SbaPrintColumnName("Box 15 ID Number Line 1"),
         Required,
         MaxLength(20)]
        string StatePayers_state_no_A_ { get; set; }

        [ImportExportColumnName("16 State tax withheld"),
         DisplayOrder(42), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 16 Amt Line 1"),
         Required]
        decimal? State_tax_withheld_A_ { get; set; }

        [ImportExportColumnName("14 State"),
         DisplayOrder(43), PrintOrder(0),
         ImportExportExampleData("State Code must contain only 2 alpha characters."),
         SbaPrintColumnName("Box 14 State Line 2"),
         Required,
         ForceUppercase]
        string StatePayers_state_b1_ { get; set; }

        [ImportExportColumnName("15 State identification no."),
         DisplayOrder(44), PrintOrder(0),
         ImportExportExampleData("Maximum alpha-numeric characters allowed is 20."),
         SbaPrintColumnName("Box 15 ID Number Line 2"),
         Required,
         MaxLength(20)]
        string StatePayers_state_no_B_ { get; set; }

        [ImportExportColumnName("16 State tax withheld"),
         DisplayOrder(45), PrintOrder(0),
         ImportExportExampleData("Maximum numeric characters allowed is 12."),
         SbaPrintColumnName("Box 16 Amt Line 2"),
         Required]
        decimal? State_tax_withheld_B_ { get; set; }

        /// <summary>
        /// The account number is Required with MaxLength(20). An empty string fails, and 21 or more
        /// characters fail.
        /// </summary>
        [ImportExportColumnName("Account number (see instructions)"),
         DisplayOrder(46), PrintOrder(0),
         ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters."),
         SbaPrintColumnName("Account number"),
         Required,
         MaxLength(20)]
        string Account_number_ { get; set; }

        /// <summary>
        /// "2nd TIN not." is a bool? under Required: null fails, while true and false both pass.
        /// </summary>
        [ImportExportColumnName("2nd TIN not."),
         DisplayOrder(47), PrintOrder(0),
         ImportExportExampleData("This field must say FALSE if this is the first time you are sending this return. It must say TRUE if this is a 2nd TIN notice. Blank = FALSE."),
         SbaPrintColumnName("2nd TIN notice"),
         Required]
        bool? _2nd_TIN_not_ { get; set; }

        /// <summary>
        /// Corrected follows the same nullable-bool Required pattern as the other checkboxes before
        /// it.
        /// </summary>
        [ImportExportColumnName("Corrected"),
         DisplayOrder(48), PrintOrder(0),
         ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-DIV for this recipient. Blank=FALSE"),
         SbaPrintColumnName("Corrected CB"),
         Required]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// Void has no Required and no SbaPrintColumnName, so null passes validation and no print
        /// label is attached.
        /// </summary>
        [ImportExportColumnName("Void"),
         DisplayOrder(49), PrintOrder(0),
         ImportExportExampleData("")]
        bool? VOID_ { get; set; }

        /// <summary>
        /// This property exposes only a getter. Code working through the interface can read it but
        /// never assign it, so its value comes from the implementing class. Required and
        /// MaxLength(70) still apply to whatever that class returns.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip"),
       DisplayOrder(50), PrintOrder(0),
       ImportExportExampleData(""),
       Required, MaxLength(70)]
        string RECIPIENTS_city_state_country_zip_ { get; }

        /// <summary>
        /// This get-only combined payer value has DisplayOrder 51, the highest in the sequence, so
        /// it sorts last. Like the recipient version above it, it is Required and capped at 70
        /// characters.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip"),
       DisplayOrder(51), PrintOrder(0),
       ImportExportExampleData(""),
       Required, MaxLength(70)]
        string PAYERS_city_state_country_zip_ { get; }
    }
}
