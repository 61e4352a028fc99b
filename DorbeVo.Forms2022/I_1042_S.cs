/*
 * Describes one Form 1042-S record for form year 2022 as an interface of settable properties plus
 * one list-returning method, with no logic of its own. Each property's attributes hold its
 * import/export column heading, example text, display position, print order and, on most, a print
 * column name. Its Required and MaxLength attributes come from
 * System.ComponentModel.DataAnnotations, so a caller that runs that validator rejects a null,
 * empty or whitespace Required string and any string longer than its MaxLength, while null always
 * passes MaxLength. DisplayOrder on the properties runs 0 to 82 in declaration order, and every
 * property carries PrintOrder(0).
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// These type-level attributes tag the whole interface with a year, a form type string, a title
    /// and its own DisplayOrder. That DisplayOrder is separate from the 0 to 82 sequence on the
    /// members. Any implementer must also supply the members of IId.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1042-S")]
    [ImportExportTitle("1042-S")]
    [DisplayOrder(34)]
    public interface I_1042_S : IId
    {
        /// <summary>
        /// This is the only method in the interface, and unlike every property it carries no
        /// column, order or validation attribute.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// The code is kept as a string so that a two-digit value such as 01 keeps its leading
        /// zero. MaxLength(255) is only a ceiling, so the two-digit rule in the example text is not
        /// expressed by any attribute here.
        /// </summary>
        [ImportExportColumnName("1 Income code")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("Income code is required and must be 2 numeric digits.   Acceptable Income Codes are listed on the 1042-S Income Codes Tab.")]
        [SbaPrintColumnName("Box 1 Code")]
        [Required]
        [MaxLength(255)]
        string Income_code_ { get; set; }

        /// <summary>
        /// On a nullable decimal, Required rejects only null, so 0 passes. No range or digit-count
        /// attribute is applied, so the 12-character limit in the example text is not expressed
        /// here.
        /// </summary>
        [ImportExportColumnName("2 Gross income")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 2 Amt")]
        [Required]
        decimal? Gross_income_ { get; set; }

        /// <summary>
        /// The value is a string such as 3 or 4. No attribute links it to the 3a/3b or 4a/4b
        /// members, so their Required settings apply whichever chapter is entered.
        /// </summary>
        [ImportExportColumnName("3 Chapter indicator")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Must enter either 3 or 4  to indicate the chapter with respect to which the Form 1042-S is being filed.")]
        [SbaPrintColumnName("Box 3 Ind")]
        [Required]
        [MaxLength(255)]
        string Chapter_indicator_ { get; set; }

        /// <summary>
        /// This member has no Required, so null or empty passes validation, unlike the Required 3b
        /// rate beside it.
        /// </summary>
        [ImportExportColumnName("3a Exemption code")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Chapter 3 Exemption code is required when reporting under Chapter 3 and must be 2 numeric digits. Acceptable Exemption Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 3a Code")]
        [MaxLength(255)]
        string _3a_Exemption_Code_ { get; set; }

        /// <summary>
        /// The rate is a string so a value such as 04.90 keeps its leading zero, which a number
        /// would drop. Required applies unconditionally, even when Chapter_indicator_ names chapter
        /// 4.
        /// </summary>
        [ImportExportColumnName("3b Tax rate")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Chapter 3 Tax Rate is required if reporting under Chapter 3.  Select from the following options.   00.00                    10.00                   25.00   02.00                    12.00                    27.50   04.00                    12.50                    28.00   04.90                    14.00                    30.00   04.95                    15.00                    37.00   05.00                    17.50   07.00                    20.00   08.00                    21.00")]
        [SbaPrintColumnName("Box 3b Rate")]
        [Required]
        [MaxLength(255)]
        string _3b_Tax_rate_ { get; set; }

        /// <summary>
        /// Like 3a, this member is optional, so a blank value passes the attributes.
        /// </summary>
        [ImportExportColumnName("4a Exemption code")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Chapter 4 Exemption code is required when reporting under Chapter 4 and must be 2 numeric digits.   Acceptable Exemption Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 4a Code")]
        [MaxLength(255)]
        string _4a_Exemption_Code_ { get; set; }

        /// <summary>
        /// Required holds here whatever Chapter_indicator_ contains, so a record needs a non-blank
        /// value in both 3b and 4b.
        /// </summary>
        [ImportExportColumnName("4b Tax rate")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Chapter 4 Tax Rate is required if reporting under Chapter 4.  Select from the following options.   00.00   30.00")]
        [SbaPrintColumnName("Box 4b Rate")]
        [Required]
        [MaxLength(255)]
        string _4b_Tax_rate_ { get; set; }

        /// <summary>
        /// This member is optional. The income-code restriction in the example text is not tied by
        /// any attribute to Income_code_.
        /// </summary>
        [ImportExportColumnName("5 Withholding allowance")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.   Used with Income Codes 15, 16, 17, 18, 19, 42 or 43 only.")]
        [SbaPrintColumnName("Box 5 Allowance")]
        decimal? Withholding_allowance_ { get; set; }

        /// <summary>
        /// This is a stored value. Nothing here derives it from Gross_income_ or
        /// Withholding_allowance_.
        /// </summary>
        [ImportExportColumnName("6 Net income")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 6 Amt")]
        decimal? Net_income_ { get; set; }

        /// <summary>
        /// Required on decimal? rejects null but accepts 0.00, so a record with nothing withheld
        /// still validates.
        /// </summary>
        [ImportExportColumnName("7a Federal tax withheld")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 7 Amt")]
        [Required]
        decimal? Federal_tax_withheld_ { get; set; }
        
        /// <summary>
        /// The longest listed value, Correctly reported, is 18 characters and fits within
        /// MaxLength(40). This member is optional and has no SbaPrintColumnName, unlike the box
        /// amounts around it.
        /// </summary>
        [ImportExportColumnName("Federal tax withheld indicator")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("Federal tax withheld indicator The following are the eligible values for this field: Correctly reported, Over withheld or Under withheld")]
        [MaxLength(40)]
        string Federal_tax_withheld_indicator { get; set; }

        /// <summary>
        /// A bool? has three states. The example text treats blank as false, but the type keeps
        /// null apart from false, so a reader has to test == true (or default null to false) to
        /// match that rule.
        /// </summary>
        [ImportExportColumnName("7b Check if federal tax withheld was not deposited with the IRS because escrow procedures were applied (see instructions) ")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if federal tax withheld was not deposited with the IRS because escrow procedures were applied.   If not, enter FALSE or leave this field blank.   Blank = FALSE.")]
        [SbaPrintColumnName("Box 7 Not Deposited CB")]
        bool? Not_deposited_ { get; set; }

        /// <summary>
        /// This is the same three-state bool? pattern as 7b, with null standing for a blank cell.
        /// </summary>
        [ImportExportColumnName("7c Check if withholding occurred in subsequent year with respect to a partnership interest ")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if withholding occurred in subsequent year with respect to a partnership interest.   If not, enter FALSE or leave this field blank.   Blank = FALSE.")]
        [SbaPrintColumnName("Box 7 Subsequent Year CB")]
        bool? occurred_subsequent_year { get; set; }

        /// <summary>
        /// This amount is optional, and null passes validation.
        /// </summary>
        [ImportExportColumnName("8 Tax withheld by other agents")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 8 Withheld Amt")]
        decimal? Tax_withheld_other_agents_ { get; set; }

        /// <summary>
        /// This amount is optional, and null passes validation.
        /// </summary>
        [ImportExportColumnName("9 Overwithheld tax repaid to recipient pursuant to adjustment procedures (see instructions)")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 9 Assumed Amt")]
        decimal? Overwitheld_tax_repaid_ { get; set; }

        /// <summary>
        /// Despite the heading, nothing here combines 7a, 8 and 9. The value is set directly, so
        /// keeping it consistent with Federal_tax_withheld_, Tax_withheld_other_agents_ and
        /// Overwitheld_tax_repaid_ falls to whoever sets it. Required rejects null but accepts 0.
        /// </summary>
        [ImportExportColumnName("10 Total withholding credit (combine boxes 7a, 8, and 9)")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 10 Credit Amt")]
        [Required]
        decimal? Total_witholding_credit_ { get; set; }

        /// <summary>
        /// This amount is optional and independent of the other withholding members.
        /// </summary>
        [ImportExportColumnName("11 Tax paid by withholding agent (amounts not withheld) (see instructions)")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 11 Repaid Amt")]
        decimal? Tax_paid_withholding_agent_ { get; set; }

        /// <summary>
        /// This is a three-state bool? with no SbaPrintColumnName, so only its import/export
        /// heading and order describe it.
        /// </summary>
        [ImportExportColumnName("Check the box before if this is QI-EIN, WP-EIN, or WT-EIN that has entered into a withholding agreement with the IRS")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if this is a QI-EIN, WP-EIN, or WT-EIN that has entered into a withholding agreement with the IRS. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        bool? EIN_entered_into_withholding_agreement { get; set; }

        /// <summary>
        /// This is a free string rather than an enum, so any text up to 40 characters passes the
        /// attributes. The listed eligible values are not expressed here.
        /// </summary>
        [ImportExportColumnName("Recipient's federal identification number type")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Federal Identification Number Type The following are the eligible values for this field: No TIN required, SSN/TIN, EIN, QI-EIN, WP-EIN, or WT-EIN TIN required but not provided")]
        [MaxLength(40)]
        string Recipient_federal_identification_number_type { get; set; }

        /// <summary>
        /// MaxLength(11) leaves room for the hyphenated form. XX-XXXXXXX is 10 characters (9 digits
        /// plus one hyphen), and the bare 9 digits also fit.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("12a Withholding agent's EIN")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding agent's employer identification no. must be 9 numeric digits as   EIN XX-XXXXXXX.")]
        [SbaPrintColumnName("Box 12a EIN")]
        [Required]
        [MaxLength(11)]
        string Withholding_agents_EIN_ { get; set; }

        /// <summary>
        /// The indicator is held as a string (blank, 0, 1 or 2). It is not Required, so null or
        /// empty passes, and MaxLength(255) is only a ceiling.
        /// </summary>
        [ImportExportColumnName("12a Withholding agent's EIN Indicator")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding Agent's EIN Indicator   The following are the eligible values for this field:    Blank,    0=EIN,    1=QI-EIN, WP-EIN or WT-EIN   2=NQI-EIN")]
        [MaxLength(255)]
        string Withholding_Agents_EIN_Indicator { get; set; }

        /// <summary>
        /// Both the chapter 3 and chapter 4 agent status codes are Required, independent of
        /// Chapter_indicator_.
        /// </summary>
        [ImportExportColumnName("12b Chapter 3 status code")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the1042-S Exempt & Recipient CodesTab.")]
        [SbaPrintColumnName("Box 12b 3 State Code")]
        [Required]
        [MaxLength(255)]
        string _12b_Ch3_status_code_ { get; set; }

        /// <summary>
        /// Required applies here too, so a record needs both 12b and 12c filled.
        /// </summary>
        [ImportExportColumnName("12c Chapter 4 status code")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.  Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 12c 4 State Code")]
        [Required]
        [MaxLength(255)]
        string _12c_Ch4_status_code_ { get; set; }

        [IPayer("Name")]
        [ImportExportColumnName("12d Withholding agent's name 1")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding agent’s name must contain between 1 and 40 characters.   Required. Enter the Withholding Agent’s Name as established when filing for the EIN which appears in positions 4-12 of the “W” record.")]
        [SbaPrintColumnName("P-Name 1 - Box 12d Agt Name")]
        [Required]
        [MaxLength(39)]
        string Withholding_agents_name1_ { get; set; }

        /// <summary>
        /// This member is optional, so null or empty passes even though the example text gives a
        /// 1-character minimum.
        /// </summary>
        [ImportExportColumnName("12d Withholding agent's name 2")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding agent’s name must contain between 1 and 40 characters.   Enter supplementary withholding agent’s name information. Use this line for additional names (for example, partners or joint owners), trade names, stage names, aliases, or titles. Also, use this line for “in care of,' “Attn:” or “via”.")]
        [SbaPrintColumnName("P-Name 2 - Box 12d Agt Name")]
        [MaxLength(40)]
        string Withholding_agents_name2_ { get; set; }

        /// <summary>
        /// This member is Required, with no IPayer tag and no SbaPrintColumnName.
        /// </summary>
        [ImportExportColumnName("Title/Department")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("Title/Department must contain between 1 and 40 characters.")]
        [Required]
        [MaxLength(40)]
        string TitleDepartment { get; set; }

        /// <summary>
        /// This member is Required and limited to 45 characters, longer than the 40 used by most
        /// name fields.
        /// </summary>
        [ImportExportColumnName("12d Withholding agent's contact name")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding agent’s contact name must contain between 1 and 45 characters.   Required. Enter the name of the person to contact if any questions should arise with this filing.")]
        [Required]
        [MaxLength(45)]
        string Withholding_Agents_Contact_name { get; set; }

        /// <summary>
        /// Ten digits with no separators fill MaxLength(10) exactly. A hyphenated ten-digit number
        /// is 12 characters, so separators have to be absent when the attributes are checked.
        /// </summary>
        [ImportExportColumnName("Contact number")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("Contact number must contain 10 characters.")]
        [Required]
        [MaxLength(10)]
        string Contact_Number { get; set; }

        /// <summary>
        /// MaxLength(19) matches the stated layout: 16 alphanumerics plus 3 periods in
        /// XXXXXX.XXXXX.XX.XXX gives 6+1+5+1+2+1+3 = 19.
        /// </summary>
        [ImportExportColumnName("12e Withholding agent's Global Intermediary Identification Number (GIIN)")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding Agent's GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
        [SbaPrintColumnName("Box 12e W Agt GIIN")]
        [Required]
        [MaxLength(19)]
        string Withhodling_agents_GIIN_ { get; set; }

        /// <summary>
        /// Required with no MaxLength means the attributes bound only blankness, not the
        /// two-character length in the example text.
        /// </summary>
        [ImportExportColumnName("12f Country code")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
        [Required]
        string Country_code_ { get; set; }

        /// <summary>
        /// Only the 22-character length is an attribute here. The allowed-character list in the
        /// example text is not.
        /// </summary>
        [ImportExportColumnName("12g Foreign tax identification number, if any")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Foreign Tax Identification Number must be a maximum of 22 alpha numeric characters.   Allowable characters are blank, ampersand (&), hyphen (-), comma (,), apostrophe ('), forward slash (/), hashtag (#) and period (.).")]
        [SbaPrintColumnName("Box 12g Foreign ID")]
        [MaxLength(22)]
        string Foreign_taxpayer_ID_ { get; set; }

        [IPayer("StreetAddress")]
        [ImportExportColumnName("12h Address 1 (number and street)")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("Address must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P- Addr Line 1 - Box 12h W Agt St Addr")]
        [Required]
        [MaxLength(40)]
        string Withholding_Address1_ { get; set; }

        [IPayer("StreetAddress2")]
        [ImportExportColumnName("12h Address 2 (number and street)")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("Address must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P- Addr Line 2 - Box 12h W Agt St Addr")]
        [MaxLength(40)]
        string Withholding_Address2_ { get; set; }

        /// <summary>
        /// The character restrictions in the example text are not expressed by any attribute. Only
        /// Required and the 40-character limit are.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("12i City or town")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("City or Town must contain between 1 and 40 characters.   The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P- Addr Line 2 -Box 12i W Agt City/St/Zip")]
        [Required]
        [MaxLength(40)]
        string Withholding_City_ { get; set; }

        /// <summary>
        /// This member is Required with no MaxLength, so any non-blank length passes. It also has
        /// no SbaPrintColumnName.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("12i State or province")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("State or Province must contain only 2 alpha characters for a valid state or US Territory.    Reference the State Codes Tab for valid state codes.")]
        [Required]
        string Withholding_state_ { get; set; }

        /// <summary>
        /// This member is Required with no MaxLength and has its own IPayer Country tag, separate
        /// from Country_code_ in 12f.
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName("12i Country")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("Country code must contain only 2 alpha characters for a valid Country.    Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("P-Cntry - Box 12i Country Code")]
        [Required]
        string Withholding_country_ { get; set; }

        /// <summary>
        /// MaxLength(9) fits five digits or nine digits written without a hyphen. A value like
        /// 12345-6789 is 10 characters, so the hyphen must be gone before validation for it to
        /// pass.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("12i ZIP or foreign postal code")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [Required]
        [MaxLength(9)]
        string Withholding_zip_code_ { get; set; }

        /// <summary>
        /// This member shares the heading Telephone no. with RPhone. Only the IPayer tag and
        /// DisplayOrder 37 tell the two apart. Ten bare digits fill MaxLength(10), so hyphenated
        /// forms exceed it.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("Withholding Agent's's Phone Number must contain 10 numeric characters.   You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [MaxLength(10)]
        string PPhone { get; set; }

        /// <summary>
        /// This member shares the heading Email with REmail. No attribute checks for the @ symbol,
        /// only the 250-character limit.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("If added, Filer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string PEmail { get; set; }

        [IRecipient("FirstName")]
        [ImportExportColumnName("13a Recipient's name 1")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.   If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-Line 1-Box 13a Rcpt Name")]
        [Required]
        [MaxLength(40)]
        string Recipients_name1_ { get; set; }

        [IRecipient("LastName")]
        [ImportExportColumnName("13a Recipient's name 2")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.   If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-Line 2-Box 13a Rcpt Name")]
        [Required]
        [MaxLength(40)]
        string Recipients_name2_ { get; set; }

        /// <summary>
        /// This is the only country member with MaxLength(2). It is optional, while the 13d Country
        /// below is Required.
        /// </summary>
        [ImportExportColumnName("13b Recipient's country code")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Country Code must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Cntry-Box 13b Rcpt Country")]
        [MaxLength(2)]
        string Recipients_country_code_ { get; set; }

        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("13c Address  (number and street) 1")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData("Address must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Line 1-Box 13c Rcpt Addr")]
        [Required]
        [MaxLength(40)]
        string Recipients_address1_ { get; set; }

        /// <summary>
        /// This line is optional, so null or empty passes.
        /// </summary>
        [IRecipient("StreetAddress2")]
        [ImportExportColumnName("13c Address  (number and street) 2")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData("Address must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Line 2-Box 13c Rcpt Addr")]
        [MaxLength(40)]
        string Recipients_address2_ { get; set; }

        /// <summary>
        /// This member is Required and limited to 40 characters, the same pattern as the agent's
        /// city.
        /// </summary>
        [IRecipient("City")]
        [ImportExportColumnName("13d City or town")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData("City or Town must contain between 1 and 40 characters.   The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-Line 3-Box 13d Rcpt Addr")]
        [Required]
        [MaxLength(40)]
        string Recipients_City_ { get; set; }

        /// <summary>
        /// This member is Required with no MaxLength, so attributes bound only blankness.
        /// </summary>
        [IRecipient("State")]
        [ImportExportColumnName("13d State or province")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleData("State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("R-Line 4-Box 13d Rcpt Addr")]
        [Required]
        string Recipients_state_ { get; set; }

        /// <summary>
        /// This is Required, unlike the optional 13b country code, so a record can validate with
        /// 13b blank but not with this blank.
        /// </summary>
        [IRecipient("Country")]
        [ImportExportColumnName("13d Country")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required]
        string Recipients_country_ { get; set; }

        /// <summary>
        /// The same nine-character limit applies as for the agent ZIP: a hyphenated nine-digit code
        /// is 10 characters and does not fit.
        /// </summary>
        [IRecipient("PostalCode")]
        [ImportExportColumnName("13d ZIP or foreign postal code")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleData("ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-AZ-Line 3-Box 13d Rcpt Addr")]
        [Required]
        [MaxLength(9)]
        string Recipients_zip_code_ { get; set; }

        /// <summary>
        /// This shares the Telephone no. heading with PPhone and is distinguished by its IRecipient
        /// tag and DisplayOrder 48.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Phone Number must contain 10 numeric characters.   You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [MaxLength(10)]
        string RPhone { get; set; }

        /// <summary>
        /// This shares the Email heading with PEmail. Only length is checked by attributes.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleData("If added, Recipient's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string REmail { get; set; }

        /// <summary>
        /// MaxLength(11) is sized to the longest listed form: an SSN written XXX-XX-XXXX is 9
        /// digits plus 2 hyphens = 11. The EIN form is 10 and the Unknown form is 9.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("13e Recipient's U.S. TIN, if any")]
        [DisplayOrder(50)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an   EIN XX-XXXXXXX,   SSN XXX-XX-XXXX, or   Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("R-TIN - Box 13e Recip US TIN")]
        [Required]
        [MaxLength(11)]
        string RECIPIENTS_US_TIN_ { get; set; }

        /// <summary>
        /// The chapter 3 recipient status is Required. The chapter 4 code in 13g is not.
        /// </summary>
        [ImportExportColumnName("13f Chapter 3 status code")]
        [DisplayOrder(51)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("13f 3 Stat Code")]
        [Required]
        [MaxLength(255)]
        string _13f_Ch3_status_code_ { get; set; }

        /// <summary>
        /// This is optional, unlike the agent's chapter 4 code in 12c, which is Required.
        /// </summary>
        [ImportExportColumnName("13g Chapter 4 status code")]
        [DisplayOrder(52)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 13g 4 Stat Code")]
        [MaxLength(255)]
        string _13g_Ch4_status_code_ { get; set; }

        /// <summary>
        /// The 19-character GIIN layout is the same as 12e, but this member is optional.
        /// </summary>
        [ImportExportColumnName("13h Recipient's GIIN")]
        [DisplayOrder(53)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
        [SbaPrintColumnName("Box 13h Rcpt GIIN")]
        [MaxLength(19)]
        string RECIPIENTS_GIIN_ { get; set; }

        /// <summary>
        /// The heading contains two spaces after 13i. They are part of the string, so any exact
        /// comparison against it includes them.
        /// </summary>
        [ImportExportColumnName("13i  Recipient's foreign tax identification number, if any")]
        [DisplayOrder(54)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Foreign Tax Identification Number must be a maximum of 22 alpha numeric characters.   Allowable characters are blank, ampersand (&), hyphen (-), comma (,), apostrophe ('), forward slash (/), hashtag (#) and period (.).")]
        [SbaPrintColumnName("Box 13i Rcpt foreign ID")]
        [MaxLength(22)]
        string RECIPIENTS_foreign_tax_ID_ { get; set; }

        /// <summary>
        /// This member is optional, with MaxLength(255) only as a ceiling over the two-digit code.
        /// </summary>
        [ImportExportColumnName("13j LOB code")]
        [DisplayOrder(55)]
        [PrintOrder(0)]
        [ImportExportExampleData("LOB code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 13j LOB")]
        [MaxLength(255)]
        string LOB_code_ { get; set; }

        /// <summary>
        /// This member is optional and limited to 20 characters.
        /// </summary>
        [ImportExportColumnName("13k Recipient's account number")]
        [DisplayOrder(56)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Account Number can contain up to 20 alpha-numeric characters.")]
        [SbaPrintColumnName("Box 13k Rcpt Acct")]
        [MaxLength(20)]
        string RECIPIENTS_account_number_ { get; set; }

        /// <summary>
        /// The date is a string, so no date parsing or checking happens at this level. YYYYMMDD
        /// uses 8 of the 10 characters allowed.
        /// </summary>
        [ImportExportColumnName("13l Recipient’s date of birth")]
        [DisplayOrder(57)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient’s date of birth must be formatted as YYYYMMDD.")]
        [SbaPrintColumnName("Box 13l Rcpt DOB")]
        [MaxLength(10)]
        string RECIPIENTS_DOB_ { get; set; }

        /// <summary>
        /// This member is optional, so null or empty passes even though the example text gives a
        /// 1-character minimum.
        /// </summary>
        [ImportExportColumnName("14a Primary Withholding Agent's Name 1 (if applicable)")]
        [DisplayOrder(58)]
        [PrintOrder(0)]
        [ImportExportExampleData("Primary Withholding Agent’s Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("Box 14a Primary W Agt Name 1")]
        [MaxLength(40)]
        string Primary_Witholding_Agents_name1_ { get; set; }

        /// <summary>
        /// This member is optional and has its own print column, separate from name 1.
        /// </summary>
        [ImportExportColumnName("14a Primary Withholding Agent's Name 2 (if applicable)")]
        [DisplayOrder(59)]
        [PrintOrder(0)]
        [ImportExportExampleData("Primary Withholding Agent’s Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("Box 14a Primary W Agt Name 2")]
        [MaxLength(40)]
        string Primary_Witholding_Agents_name2_ { get; set; }

        /// <summary>
        /// The same 11-character limit applies as the other EIN members, which fits the
        /// 10-character hyphenated form.
        /// </summary>
        [ImportExportColumnName("14b Primary Withholding Agent's EIN")]
        [DisplayOrder(60)]
        [PrintOrder(0)]
        [ImportExportExampleData("Primary Withholding Agent’s employer identification no. must be 9 numeric digits as   EIN XX-XXXXXXX. ")]
        [SbaPrintColumnName("Box 14b Primary W Agt EIN")]
        [MaxLength(11)]
        string Primary_Witholding_Agents_EIN_ { get; set; }

        /// <summary>
        /// This is a three-state bool?, and blank in the example text corresponds to null here.
        /// </summary>
        [ImportExportColumnName("15 Check if pro-rata basis reporting")]
        [DisplayOrder(61)]
        [PrintOrder(0)]
        [ImportExportExampleData("\"This field must say TRUE if pro-rata basis reporting.   If not, enter FALSE or leave this field blank.   Blank = FALSE.")]
        [SbaPrintColumnName("Box 15 Pro-Rata CB")]
        bool? Pro_rata_basis_reporting_ { get; set; }

        /// <summary>
        /// This member is optional, with the 11-character EIN limit.
        /// </summary>
        [ImportExportColumnName("15a Intermediary or flow-through entity's EIN, if any")]
        [DisplayOrder(62)]
        [PrintOrder(0)]
        [ImportExportExampleData("Intermediary or flow-through entity’s EIN must be 9 numeric digits as   EIN XX-XXXXXXX.")]
        [SbaPrintColumnName("Box 15a flow Entity EIN")]
        [MaxLength(11)]
        string Intermediary_entitys_EIN_ { get; set; }

        /// <summary>
        /// This member is optional, unlike the 12b and 13f chapter 3 codes.
        /// </summary>
        [ImportExportColumnName("15b Chapter 3 status code")]
        [DisplayOrder(63)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 15b 3 Stat Code")]
        [MaxLength(255)]
        string _15b_Ch3_status_code_ { get; set; }

        /// <summary>
        /// This member is optional, like 13g.
        /// </summary>
        [ImportExportColumnName("15c Chapter 4 status code")]
        [DisplayOrder(64)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 15c 4 Stat Code")]
        [MaxLength(255)]
        string _15c_Ch4_status_code_ { get; set; }

        /// <summary>
        /// Only the 40-character limit is an attribute. The allowed-character list in the example
        /// text is not.
        /// </summary>
        [ImportExportColumnName("15d Intermediary or flow-through entity's name")]
        [DisplayOrder(65)]
        [PrintOrder(0)]
        [ImportExportExampleData("Intermediary or flow-through entity name must contain 1 - 40 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [SbaPrintColumnName("Box 15d I-flow Entity Name")]
        [MaxLength(40)]
        string Intermediary_entitys_name1_ { get; set; }

        /// <summary>
        /// This member is optional, with the same 19-character GIIN limit as 12e and 13h.
        /// </summary>
        [ImportExportColumnName("15e Intermediary or flow-through entity's GIIN")]
        [DisplayOrder(66)]
        [PrintOrder(0)]
        [ImportExportExampleData("Intermediary or flow-through entity’s GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
        [SbaPrintColumnName("Box 15e I-flow Entity GIIN")]
        [MaxLength(19)]
        string Intermediary_entitys_GIIN_ { get; set; }

        /// <summary>
        /// This member has neither Required nor MaxLength, so the attributes put no constraint on
        /// it at all.
        /// </summary>
        [ImportExportColumnName("15f Country code")]
        [DisplayOrder(67)]
        [PrintOrder(0)]
        [ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.    Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("Box 15f Country Code")]
        string _15f_Country_code_ { get; set; }

        /// <summary>
        /// Only the 22-character length is checked, not the numeric-only rule in the example text.
        /// </summary>
        [ImportExportColumnName("15g Foreign tax identification number, if any")]
        [DisplayOrder(68)]
        [PrintOrder(0)]
        [ImportExportExampleData("Foreign Tax Identification Number must be a maximum of 22 numeric digits.")]
        [SbaPrintColumnName("Box 15g Foreign ID")]
        [MaxLength(22)]
        string Foreign_tax_ID_ { get; set; }

        /// <summary>
        /// This is the only Required member among the 15-series intermediary fields, so every
        /// record needs a non-blank value here even when the other intermediary fields are empty.
        /// </summary>
        [ImportExportColumnName("15h Address (number and street)")]
        [DisplayOrder(69)]
        [PrintOrder(0)]
        [ImportExportExampleData("Address must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("Box 15h St Addr")]
        [Required]
        [MaxLength(39)]
        string Intermediary_address1_ { get; set; }

        /// <summary>
        /// This member is optional, unlike the agent and recipient city fields.
        /// </summary>
        [ImportExportColumnName("15i City or town")]
        [DisplayOrder(70)]
        [PrintOrder(0)]
        [ImportExportExampleData("City or Town must contain between 1 and 40 characters.    The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("Box 15i City/St/Zip Addr")]
        [MaxLength(40)]
        string Intermediary_city_ { get; set; }

        /// <summary>
        /// This member has no Required, MaxLength or SbaPrintColumnName, only the import/export and
        /// order attributes.
        /// </summary>
        [ImportExportColumnName("15i State or province")]
        [DisplayOrder(71)]
        [PrintOrder(0)]
        [ImportExportExampleData("State or Province must contain only 2 alpha characters for a valid state or US Territory.   Reference the State Codes Tab for valid state codes.")]
        string Intermediary_state_ { get; set; }

        /// <summary>
        /// This member has no validation attributes, like the intermediary state.
        /// </summary>
        [ImportExportColumnName("15i Country")]
        [DisplayOrder(72)]
        [PrintOrder(0)]
        [ImportExportExampleData("Country must contain only 2 alpha characters for a valid Country.   Reference the Country Codes Tab for valid country codes.")]
        string Intermediary_country_ { get; set; }

        /// <summary>
        /// This member is optional, with the same nine-character limit as the other ZIP members.
        /// </summary>
        [ImportExportColumnName("15i ZIP or foreign postal code")]
        [DisplayOrder(73)]
        [PrintOrder(0)]
        [ImportExportExampleData("ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters.   If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [MaxLength(9)]
        string Intermediary_zip_code_ { get; set; }

        /// <summary>
        /// This member has no IPayer tag. The IPayer-tagged members are the 12-series agent fields
        /// and the agent's phone and email.
        /// </summary>
        [ImportExportColumnName("16a Payer's name")]
        [DisplayOrder(74)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("Box 16a Payer Name")]
        [MaxLength(40)]
        string Payers_name_ { get; set; }

        /// <summary>
        /// MaxLength(11) allows the hyphenated SSN form (11 characters) as well as EIN (10) and
        /// bare digits (9).
        /// </summary>
        [ImportExportColumnName("16b Payer's TIN")]
        [DisplayOrder(75)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an    EIN XX-XXXXXXX,    SSN XXX-XX-XXXX,    or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("Box 16b Payer TIN")]
        [MaxLength(11)]
        string Payers_TIN_ { get; set; }

        /// <summary>
        /// This member is optional, with the 19-character GIIN limit.
        /// </summary>
        [ImportExportColumnName("16c Payer's GIIN")]
        [DisplayOrder(76)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's GIIN must be 16 alphanumeric digits plus periods formatted as XXXXXX.XXXXX.XX.XXX   Characters 14 & 15 MUST be alpha upper case only (LE, SL, ME, BR, SP, SF, SD, SS or SB).")]
        [SbaPrintColumnName("Box 16c Payer GIIN")]
        [MaxLength(19)]
        string Payers_entitys_GIIN_ { get; set; }

        /// <summary>
        /// This member is optional, and MaxLength(255) is only a ceiling.
        /// </summary>
        [ImportExportColumnName("16d Chapter 3 status code")]
        [DisplayOrder(77)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 16d Ch3 Stat Code")]
        [MaxLength(255)]
        string _16d_Ch3_status_code_ { get; set; }

        /// <summary>
        /// This member is optional, paired with the chapter 3 code above.
        /// </summary>
        [ImportExportColumnName("16e Chapter 4 status code")]
        [DisplayOrder(78)]
        [PrintOrder(0)]
        [ImportExportExampleData("Status code must be a 2 numeric digits.   Acceptable Status Codes are listed on the 1042-S Exempt & Recipient Codes Tab.")]
        [SbaPrintColumnName("Box 16e Ch4 Stat Code")]
        [MaxLength(255)]
        string _16e_Ch4_status_code_ { get; set; }

        /// <summary>
        /// This amount is optional. Null passes, and no attribute bounds its size.
        /// </summary>
        [ImportExportColumnName("17a State income tax withheld")]
        [DisplayOrder(79)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 17a State Amount")]
        decimal? State_income_tax_withheld_ { get; set; }

        /// <summary>
        /// This member is optional with MaxLength(12), so up to 12 characters pass the attribute.
        /// </summary>
        [ImportExportColumnName("17b Payer's state tax no.")]
        [DisplayOrder(80)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 10.")]
        [SbaPrintColumnName("Box 17b Payer St ID")]
        [MaxLength(12)]
        string Payers_state_tax_no_ { get; set; }

        /// <summary>
        /// This member has no Required or MaxLength, so the two-character rule in the example text
        /// is not checked by attributes.
        /// </summary>
        [ImportExportColumnName("17c Name of state")]
        [DisplayOrder(81)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 17c State")]
        string Name_of_state_ { get; set; }

        /// <summary>
        /// The identifier is a string, so any leading zeros are kept as entered. It is Required,
        /// and any non-blank text up to 20 characters passes the attributes.
        /// </summary>
        [ImportExportColumnName("UNIQUE FORM IDENTIFIER")]
        [DisplayOrder(82)]
        [PrintOrder(0)]
        [ImportExportExampleData("Numeric field, 10 digits")]
        [SbaPrintColumnName("Unique form identifier")]
        [Required]
        [MaxLength(20)]
        string Unique_Identifier_ { get; set; }
    }
}
