using DorbeVo;
using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// This interface associates with 2022 1099-INT.
    /// </summary>
    [DataInterface()]
    [FormYear(2022)]
    [FormType("1099-INT")]
    [ImportExportTitle("1099-INT")]
    [DisplayOrder(5)]
    public interface I_1099_INT : IId
    {
        List<string> StateFilingList();
        #region Form_fields

        /// <summary>
        /// 2022 Calendar_year_
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [DefaultValue("22")]
        [MaxLength(2)]
        string Calendar_year_ { get; set; }


        #region PAYER and TIN
        /// <summary>
        /// Ensure this field is TIN.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Payer's TIN")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("P-TIN")]
        [Required()]
        [MaxLength(11)]
        string PAYERS_TIN_ { get; set; }

        /// <summary>
        /// Ensure this field is name of the Payer.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Payer's name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1")]
        [Required()]
        [MaxLength(250)]
        string PAYERS_name_1_ { get; set; }
        /// <summary>
        /// Ensure this field is street address.
        /// </summary>
        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required()]
        [MaxLength(250)]
        string PAYERS_street_address_1_ { get; set; }

        /// <summary>
        /// Ensure this field is street address 2.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 2 may  contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        string PAYERS_street_address_2_ { get; set; }

        /// <summary>
        /// Ensure this field is city.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_city_ { get; set; }

        /// <summary>
        /// Ensure this field is state.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("P-State")]
        [Required()]
        [ForceUppercase()]
        [MaxLength(25)]
        string PAYERS_state_ { get; set; }

        /// <summary>
        /// Ensure this field is Country.(standard)
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName(" Country")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("P-Country")]
        [Required()]
        [DefaultValue("US")]
        [ForceUppercase()]
        [MaxLength(100)]
        string PAYERS_country_ { get; set; }

        /// <summary>
        /// Ensure this field is postal code.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("P-Zip")]
        [Required()]
        [MaxLength(15)]
        string PAYERS_postal_code_ { get; set; }

        /// <summary>
        /// Ensure this field is phone number.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("P-Phone")]
        [Required()]
        [MaxLength(25)]
        string PAYERS_telephone_no_ { get; set; }

        /// <summary>
        /// Ensure this field is payers email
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
        /// Ensure this field is tin for recipient.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Recipient's TIN")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        [SbaPrintColumnName("R-TIN")]
        [Required()]
        [MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }

        /// <summary>
        /// Ensure this field contains first name for recipient.
        /// </summary>
        [IRecipient("FirstName")]
        [ImportExportColumnName("Recipient's first name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-First name")]
        [MaxLength(250)]
        string RECIPIENTS_first_name_ { get; set; }

        /// <summary>
        /// Ensure this field is last name for recipient.
        /// </summary>
        [IRecipient("LastName")]
        [ImportExportColumnName("Recipient's last name")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank.")]
        [SbaPrintColumnName("R - Last name/Company")]
        [Required()]
        [MaxLength(250)]
        string RECIPIENTS_last_name_ { get; set; }

        /// <summary>
        /// Ensure this field is street address 1 for recipient.
        /// </summary>
        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required()]
        [MaxLength(250)]
        string RECIPIENTS_street_address_1_ { get; set; }
        /// <summary>
        /// Ensure this field is address line 2 for recipient.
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
        /// Ensure this field is city for recipient.
        /// </summary>
        [IRecipient("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required()]
        [MaxLength(60)]
        string RECIPIENTS_city_ { get; set; }

        /// <summary>
        /// Ensure this field is state for recipient.
        /// </summary>
        [IRecipient("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required()]
        [ForceUppercase()]
        [MaxLength(25)]
        string RECIPIENTS_state_ { get; set; }

        /// <summary>
        /// Ensure this field contains country code for recipient.
        /// </summary>
        [IRecipient("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required()]
        [DefaultValue("US")]
        [ForceUppercase()]
        [MaxLength(100)]
        string RECIPIENTS_country_ { get; set; }

        /// <summary>
        /// Ensure this field is postal code for recipient.
        /// </summary>
        [IRecipient("PostalCode")]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required()]
        [MaxLength(15)]
        string RECIPIENTS_postal_code_ { get; set; }

        /// <summary>
        /// Ensure this contains phone number for recipient.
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
        /// Ensure this field is email for recipient.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
        [MaxLength(250)]
        string Recipient_email_ { get; set; }
        #endregion
        /// <summary>
        /// Ensure this field is Payer's RTN (optional).
        /// </summary>

        [ImportExportColumnName("Payer's RTN (optional)")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's RTN may contain between 1 and 60 characters.")]
        [SbaPrintColumnName("P-RTN")]
        [MaxLength(30)]
        string Payers_RTN_a_ { get; set; }


        /// <summary>
        /// Ensure this field is to get the incode
        /// </summary>
        [ImportExportColumnName("1 Interest income")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 1 amt")]
        [Required()]
        decimal? Interest_income_ { get; set; }

        /// <summary>
        /// Ensure that this field is to get the form line for 2 
        /// </summary>
        [ImportExportColumnName("2 Early withdrawal penalty")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 2 amt")]
        [Required()]
        decimal? Early_withdrawal_penalty_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 3.
        /// </summary>
        [ImportExportColumnName("3 Interest on U.S. Savings Bonds and Treasury obligations")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 3 amt")]
        [Required()]
        decimal? Interest_US_Savings_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 4
        /// </summary>
        [ImportExportColumnName("4 Federal income tax withheld")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 4 amt")]
        [Required()]
        decimal? Federal_tax_withheld_ { get; set; }

        /// <summary>
        /// Ensure this field is form income for 5
        /// </summary>
        [ImportExportColumnName("5 Investment expenses")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 5 amt")]
        [Required()]
        decimal? Investment_expenses_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 6
        /// </summary>
        [ImportExportColumnName("6 Foreign tax paid")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 6 amt")]
        [Required()]
        decimal? Foreign_tax_paid_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 7
        /// </summary>
        [ImportExportColumnName("7 Foreign country or U.S. possession")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 7 foreign")]
        [Required()]
        [MaxLength(40)]
        string Foreign_country_USPossession_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 8.
        /// </summary>
        [ImportExportColumnName("8 Tax-exempt interest")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 8 Amt")]
        [Required()]
        decimal? Tax_exempt_interest_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 9.
        /// </summary>
        [ImportExportColumnName("9 Specified private activity bond interest")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 9 Amt")]
        [Required()]
        decimal? Bond_interest_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 10.
        /// </summary>
        [ImportExportColumnName("10 Market discount")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 10 amt")]
        [Required()]
        decimal? Market_discount_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 11.
        /// </summary>
        [ImportExportColumnName("11 Bond premium")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 11 amt")]
        [Required()]
        decimal? Bond_premium_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 12.
        /// </summary>
        [ImportExportColumnName("12 Bond premium on Treasury obligations")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 12 amt")]
        [Required()]
        decimal? Bond_treasury_obligations_ { get; set; }

        /// <summary>
        ///  Ensure this field is to get the form line for 13.
        /// </summary>
        [ImportExportColumnName("13 Bond premium on tax-exempt bond")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 13 amt")]
        [Required()]
        decimal? Bond_tax_exempt_bond_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 14.
        /// </summary>
        [ImportExportColumnName("14 Tax-exempt and tax credit bond CUSIP no.")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("Must contain between 1 and 13 characters.")]
        [SbaPrintColumnName("Box 14 CUSIP No")]
        [Required()]
        [MaxLength(13)]
        string Tax_exempt_credit_CUSIP_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 15.
        /// </summary>
        [ImportExportColumnName("15 State")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 15 State Line 1")]
        [Required()]
        [ForceUppercase()]
        string StatePayers_state_a1_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 16.
        /// </summary>
        [ImportExportColumnName("16 State identification no.")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 16 ID number Line 1")]
        [Required()]
        [MaxLength(20)]
        string State_identification_a_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for 17.
        /// </summary>
        [ImportExportColumnName("17 State tax withheld")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 17 Amt Line 1")]
        [Required()]
        decimal? State_tax_withheld_a_ { get; set; }

        /// <summary>
        ///  Ensure this field is to get the form line for 15.
        /// </summary>
        [ImportExportColumnName("15 State")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        [SbaPrintColumnName("Box 15 State Line 2")]
        [Required()]
        [ForceUppercase()]
        string StatePayers_state_b1_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form lines for 16.
        /// </summary>
        [ImportExportColumnName("16 State identification no.")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 16 ID number Line 2")]
        [Required()]
        [MaxLength(20)]
        string State_identification_b_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form lines for 17.
        /// </summary>
        [ImportExportColumnName("17 State tax withheld")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        [SbaPrintColumnName("Box 17 Amt Line 2")]
        [Required()]
        decimal? State_tax_withheld_b_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form lines for 'Account number'.
        /// </summary>
        [ImportExportColumnName("Account number (see instructions)")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters. ")]
        [SbaPrintColumnName("Account number")]
        [Required()]
        [MaxLength(20)]
        string Account_number_ { get; set; }


        // Anythings below is Checkbox.
        /// <summary>
        /// Ensure this field is to get the form line for "FATCA filing requirement" checkbox and enable "TRUE" to check the box.
        /// </summary>
        [ImportExportColumnName("FATCA filing requirement")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to have FATCA filing requirement box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Fatca")]

        bool? FATCA_filing_requirement_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for "2nd TIN not." checkbox and enable "TRUE" to check the box
        /// </summary>
        [ImportExportColumnName("2nd TIN not.")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say FALSE if this is the first time you are sending this return. It must say TRUE if this is a 2nd TIN notice. Blank = FALSE.")]
        [SbaPrintColumnName("2nd TIN notice")]
        [Required()]
        bool? _2nd_TIN_not_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for "Corrected" checkbox and enable "TRUE" to check the box.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-INT for this recipient. Blank=FALSE")]
        [SbaPrintColumnName("Corrected CB")]
        [Required()]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// Ensure this field is to get the form line for "Void" checkbox and enable "TRUE" to check the box.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }
        #endregion
        #region Service Use Only
        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required()]
        [MaxLength(70)]
        string PAYERS_city_state_country_zip_ { get; }

        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required()]
        [MaxLength(70)]
        string RECIPIENTS_city_state_country_zip_ { get; }
        #endregion

    }
}
