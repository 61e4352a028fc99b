/*
 * Declares one 1099-INT record as an interface whose properties hold all their behavior in
 * attributes rather than code, so any implementing class takes its column text, hints, limits and
 * ordering from here. Type-level attributes tag the record with year 2022 and form code
 * "1099-INT", and each property adds its own column name, example text and DisplayOrder.
 * DisplayOrder runs from 0 to 49 with no gaps or repeats, which gives one full ordering across
 * payer, recipient, amount boxes, state lines and flags. PrintOrder is 0 on every property, so it
 * never sets one field apart from another. Only the two address properties at the end are
 * get-only; every other property can be set.
 */
using System;
using System.Collections.Generic;
using WelmeTixCode;
using DorbeVo;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The (short) cast turns the int literal 2022 into a short for FormYear. DisplayOrder(5) sits
    /// on the interface itself, apart from the 0–49 sequence on its properties.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1099-INT")]
    [ImportExportTitle("1099-INT")]
    [DisplayOrder(5)]
    public interface I_1099_INT : IId
    {
        /// <summary>
        /// The only method in the contract. It takes no arguments and carries none of the
        /// attributes the properties use, so the implementing class decides how its string list is
        /// built.
        /// </summary>
        List<String> StateFilingList();

        #region General 1099-INT

        /// <summary>
        /// DefaultValue "22" fits the two-character limit, so the year is held as its last two
        /// digits; "2022" would exceed MaxLength(2).
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [DefaultValue("22")]
        [MaxLength(2)]
        string Calendar_year_ { get; set; }

        #endregion

        #region Payer

        /// <summary>
        /// MaxLength(11) fits the longest hinted layout: XXX-XX-XXXX is 9 digits plus 2 hyphens, 11
        /// characters, while XX-XXXXXXX is 10 and the bare form is 9. Every payer property from
        /// here to the email carries an IPayer key naming which payer field it stands for.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Payer's TIN")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("P-TIN")]
        [Required]
        [MaxLength(11)]
        string PAYERS_TIN_ { get; set; }

        /// <summary>
        /// SbaPrintColumnName values on payer fields all start with "P-" and those on recipient
        /// fields with "R-". Where ImportExportColumnName text repeats between the two, these
        /// prefixes keep the two sets apart.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Payer's name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1")]
        [Required]
        [MaxLength(250)]
        string PAYERS_name_1_ { get; set; }

        /// <summary>
        /// The column text "Street address 1" is also used by the recipient's first address line.
        /// The same holds for "Street address 2", "City or town", "State or province", "ZIP or
        /// foreign postal code", "Telephone no." and "Email", so DisplayOrder and the IPayer or
        /// IRecipient tag are what tell the two copies apart.
        /// </summary>
        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        string PAYERS_street_address_1_ { get; set; }

        /// <summary>
        /// The only payer address field without Required, so a blank second line is allowed.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        string PAYERS_street_address_2_ { get; set; }

        /// <summary>
        /// Limited to 40 characters; the recipient's city allows 60.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
        [Required]
        [MaxLength(40)]
        string PAYERS_city_ { get; set; }

        /// <summary>
        /// Marked ForceUppercase, as are both country fields and both state-line codes further
        /// down.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("P-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string PAYERS_state_ { get; set; }

        /// <summary>
        /// The column name starts with a space, so its text is " Country" and not the "Country"
        /// used by the recipient's country column. DefaultValue "US" matches the only value the
        /// hint accepts.
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName(" Country")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("P-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string PAYERS_country_ { get; set; }

        /// <summary>
        /// MaxLength(15) covers the 9-digit form with its optional hyphen, 5 + 1 + 4 = 10
        /// characters, and leaves room for longer foreign codes.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("P-Zip")]
        [Required]
        [MaxLength(15)]
        string PAYERS_postal_code_ { get; set; }

        /// <summary>
        /// Ten digits with hyphens in 3-3-4 grouping take 12 characters, within MaxLength(25). This
        /// phone is Required for the payer, while the recipient's is optional.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("P-Phone")]
        [Required]
        [MaxLength(25)]
        string PAYERS_telephone_no_ { get; set; }

        /// <summary>
        /// Optional, with no SbaPrintColumnName. Its property name is in mixed case, unlike the
        /// upper-case payer names above it.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string Payer_email_ { get; set; }

        #endregion

        #region Recipient

        /// <summary>
        /// Carries the same 11-character limit as the payer's TIN, for the same
        /// 9-digits-plus-2-hyphens reason.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Recipient's TIN")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("R-TIN")]
        [Required]
        [MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }

        [IRecipient("FirstName")]
        [ImportExportColumnName("Recipient's first name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-First name")]
        [MaxLength(250)]
        string RECIPIENTS_first_name_ { get; set; }

        /// <summary>
        /// Per its hint, this field also holds a company's single name when the recipient has only
        /// one name.
        /// </summary>
        [IRecipient("LastName")]
        [ImportExportColumnName("Recipient's last name")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank.")]
        [SbaPrintColumnName("R - Last name/Company")]
        [Required]
        [MaxLength(250)]
        string RECIPIENTS_last_name_ { get; set; }

        /// <summary>
        /// The IRecipient key here is "StreetAddress1", while the payer's first line uses
        /// "StreetAddress". The two keys differ in spelling, so one string can't match both.
        /// </summary>
        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required]
        [MaxLength(250)]
        string RECIPIENTS_street_address_1_ { get; set; }

        /// <summary>
        /// Optional, like the payer's second address line.
        /// </summary>
        [IRecipient("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
        string RECIPIENTS_street_address_2_ { get; set; }

        /// <summary>
        /// Allows 60 characters, against 40 for the payer's city.
        /// </summary>
        [IRecipient("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required]
        [MaxLength(60)]
        string RECIPIENTS_city_ { get; set; }

        [IRecipient("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string RECIPIENTS_state_ { get; set; }

        /// <summary>
        /// Defaults to "US" like the payer's country. The hint here accepts any two-letter country
        /// code, not only US.
        /// </summary>
        [IRecipient("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string RECIPIENTS_country_ { get; set; }

        [IRecipient("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required]
        [MaxLength(15)]
        string RECIPIENTS_postal_code_ { get; set; }

        /// <summary>
        /// Optional, unlike the payer's phone, and named in mixed case like the email fields.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("If entered, Recipient's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("R-Phone")]
        [MaxLength(25)]
        string Recipient_phone_ { get; set; }

        /// <summary>
        /// Like the payer's email, it has no SbaPrintColumnName and is not Required.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
        [MaxLength(250)]
        string Recipient_email_ { get; set; }

        #endregion

        #region Other Fields

        /// <summary>
        /// First of the fields tagged by neither IPayer nor IRecipient; every property after it is
        /// untagged as well.
        /// </summary>
        [ImportExportColumnName("Payer's RTN (optional)")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's RTN may contain between 1 and 60 characters.")]
        [SbaPrintColumnName("P-RTN")]
        [MaxLength(30)]
        string Payers_RTN_a_ { get; set; }

        /// <summary>
        /// Amount boxes are decimal?, so an unset box can be told apart from an entered zero. The
        /// #endregion after this property closes "Other Fields", so boxes 2 onward sit outside any
        /// region.
        /// </summary>
        [ImportExportColumnName("1 Interest income")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 1 amt")]
        [Required]
        decimal? Interest_income_ { get; set; }
        #endregion

        [ImportExportColumnName("2 Early withdrawal penalty")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 2 amt")]
        [Required]
        decimal? Early_withdrawal_penalty_ { get; set; }

        /// <summary>
        /// Same shape as every amount box: nullable decimal, Required, with no MaxLength, since the
        /// limit applies to text.
        /// </summary>
        [ImportExportColumnName("3 Interest on U.S. Savings Bonds and Treasury obligations")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 3 amt")]
        [Required]
        decimal? Interest_US_Savings_ { get; set; }

        [ImportExportColumnName("4 Federal income tax withheld")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 4 amt")]
        [Required]
        decimal? Federal_tax_withheld_ { get; set; }

        [ImportExportColumnName("5 Investment expenses")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 5 amt")]
        [Required]
        decimal? Investment_expenses_ { get; set; }

        [ImportExportColumnName("6 Foreign tax paid")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 6 amt")]
        [Required]
        decimal? Foreign_tax_paid_ { get; set; }

        /// <summary>
        /// Unlike its numeric neighbours, box 7 is a string, capped at 40 characters by MaxLength.
        /// </summary>
        [ImportExportColumnName("7 Foreign country or U.S. possession")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 7 foreign")]
        [Required]
        [MaxLength(40)]
        string Foreign_country_USPossession_ { get; set; }

        [ImportExportColumnName("8 Tax-exempt interest")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 8 Amt")]
        [Required]
        decimal? Tax_exempt_interest_ { get; set; }

        [ImportExportColumnName("9 Specified private activity bond interest")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 9 Amt")]
        [Required]
        decimal? Bond_interest_ { get; set; }

        [ImportExportColumnName("10 Market discount")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 10 amt")]
        [Required]
        decimal? Market_discount_ { get; set; }

        [ImportExportColumnName("11 Bond premium")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 11 amt")]
        [Required]
        decimal? Bond_premium_ { get; set; }

        [ImportExportColumnName("12 Bond premium on Treasury obligations")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 12 amt")]
        [Required]
        decimal? Bond_treasury_obligations_ { get; set; }

        [ImportExportColumnName("13 Bond premium on tax-exempt bond")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 13 amt")]
        [Required]
        decimal? Bond_tax_exempt_bond_ { get; set; }

        /// <summary>
        /// Box 14 is text rather than an amount, and MaxLength(13) matches the 1 to 13 characters
        /// its hint allows.
        /// </summary>
        [ImportExportColumnName("14 Tax-exempt and tax credit bond CUSIP no.")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("Must contain between 1 and 13 characters.")]
        [SbaPrintColumnName("Box 14 CUSIP No")]
        [Required]
        [MaxLength(13)]
        string Tax_exempt_credit_CUSIP_ { get; set; }

        /// <summary>
        /// Box 15 of the first state line, marked by the "a" suffix. No MaxLength is set on this
        /// code, unlike the 20-character state ID beside it.
        /// </summary>
        [ImportExportColumnName("15 State")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 15 State Line 1")]
        [Required]
        [ForceUppercase]
        string StatePayers_state_a1_ { get; set; }

        [ImportExportColumnName("16 State identification no.")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 16 ID number Line 1")]
        [Required]
        [MaxLength(20)]
        string State_identification_a_ { get; set; }


        /// <summary>
        /// Nullable like the federal amounts, so a line without state withholding can stay unset.
        /// </summary>
        [ImportExportColumnName("17 State tax withheld")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 17 Amt Line 1")]
        [Required]
        decimal? State_tax_withheld_a_ { get; set; }


        [ImportExportColumnName("15 State")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 15 State Line 2")]
        [Required]
        [ForceUppercase]
        string StatePayers_state_b1_ { get; set; }

        /// <summary>
        /// Shares its column name and 20-character limit with State_identification_a_ and differs
        /// only in order and print column name.
        /// </summary>
        [ImportExportColumnName("16 State identification no.")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 16 ID number Line 2")]
        [Required]
        [MaxLength(20)]
        string State_identification_b_ { get; set; }


        [ImportExportColumnName("17 State tax withheld")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 17 Amt Line 2")]
        [Required]
        decimal? State_tax_withheld_b_ { get; set; }

        /// <summary>
        /// Required, with up to 20 characters.
        /// </summary>
        [ImportExportColumnName("Account number (see instructions)")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters. ")]
        [SbaPrintColumnName("Account number")]
        [Required]
        [MaxLength(20)]
        string Account_number_ { get; set; }

        /// <summary>
        /// A nullable bool, with blank read as FALSE per its hint. Apart from VOID, it is the only
        /// flag not marked Required.
        /// </summary>
        [ImportExportColumnName("FATCA filing requirement")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to have FATCA filing requirement box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Fatca")]
        bool? FATCA_filing_requirement_ { get; set; }

        /// <summary>
        /// The leading underscore is needed because a C# identifier can't begin with a digit.
        /// </summary>
        [ImportExportColumnName("2nd TIN not.")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say FALSE if this is the first time you are sending this return. It must say TRUE if this is a 2nd TIN notice. Blank = FALSE.")]
        [SbaPrintColumnName("2nd TIN notice")]
        [Required]
        bool? _2nd_TIN_not_ { get; set; }

        /// <summary>
        /// Required, yet a bool? whose hint treats blank as FALSE, so null and false both mean "not
        /// corrected" there.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-INT for this recipient. Blank=FALSE")]
        [SbaPrintColumnName("Corrected CB")]
        [Required]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// Has neither an SbaPrintColumnName nor Required, and carries no hint text.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }


        /// <summary>
        /// Declared get-only, so callers and imports can't assign it, and an implementing class
        /// must produce the value itself. It still has an import/export column name and a
        /// 70-character limit.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(70)]
        string PAYERS_city_state_country_zip_ { get; }

        /// <summary>
        /// Mirrors the payer version for the recipient. DisplayOrder 49 is the last in the 0–49
        /// sequence.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(70)]
        string RECIPIENTS_city_state_country_zip_ { get; }
    }
}
