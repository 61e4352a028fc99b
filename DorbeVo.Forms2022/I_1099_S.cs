/*
 * Declares the data contract for one 2022 Form 1099-S record as a set of properties for the filer,
 * the transferor and the numbered boxes. Each property is tagged with attributes giving its column
 * heading, display order, print order, example text, length limit and flags such as Required,
 * DefaultValue or ForceUppercase. Filer properties are tagged IPayer and transferor properties
 * IRecipient, each with a field key, while box, account and status properties carry neither.
 * Implementers must supply StateFilingList and the two get-only combined address properties at the
 * end.
 */
using System;
using System.Collections.Generic;

using System.ComponentModel;
using FormInterfaces;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The year, type and title attributes label the interface as a whole, and DisplayOrder(4) here
    /// is separate from the per-property DisplayOrder values, which run from 0 to 35 below.
    /// </summary>
    [DataInterface()] // This is used by the export/import methods
    [FormYear(2022)]
    [FormType("1099-S")]
    [ImportExportTitle("1099-S")]
    [DisplayOrder(4)]
    public interface I_1099_S : FormInterfaces.IId
    {
        /// <summary>
        /// Two-character year whose default "22" matches FormYear(2022). Display orders jump from 0
        /// here to 4 for the filer TIN, so 1 to 3 are not used in this interface.
        /// </summary>
        [ImportExportColumnName("Calendar Year"), DisplayOrder(0), PrintOrder(0), ImportExportExampleData(""), DefaultValue("22")]
        [MaxLength(2)]
        string Calendar_year_
        {
            get;
            set;
        }
        // These functions give a summary of the condition for state filing.
        // You will need to overwrite them. 
        List<string> StateFilingList();

        /// <summary>
        /// MaxLength(11) fits the longest form the example text allows: an SSN written XXX-XX-XXXX
        /// is 9 digits plus 2 hyphens, which is 11 characters.
        /// </summary>
        [IPayer("TinNumber")][ImportExportColumnName("Filer's TIN"), DisplayOrder(4), PrintOrder(0),ImportExportExampleData("Filer's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX."), SbaPrintColumnName("P-TIN"), Required, MaxLength(11)]
        string FILERS_federal_ID_no_
        {
            get;
            set;
        }

        /// <summary>
        /// The filer has a single name property under IPayer("Name"), while the transferor's name
        /// is split into FirstName and LastName properties further down.
        /// </summary>
        [IPayer("Name")][ImportExportColumnName("Filer's name"), DisplayOrder(5), PrintOrder(0), ImportExportExampleData("Filer's Name must contain between 1 and 40 characters."), SbaPrintColumnName("P-Name 1"), Required, MaxLength(250)]
        string FILERS_Name1_
        {
            get;
            set;
        }

        

        /// <summary>
        /// Street address 1 is Required here, and address 2 below is not, so a one-line address
        /// leaves the second property empty.
        /// </summary>
        [IPayer("StreetAddress")][ImportExportColumnName("Street address 1"), DisplayOrder(6), PrintOrder(0), ImportExportExampleData("Filer's Address 1 must contain between 1 and 40 characters."), SbaPrintColumnName("P-Addr Line 1"), Required, MaxLength(250)]
        string FILERS_address1_
        {
            get;
            set;
        }


        [IPayer("StreetAddress2")][ImportExportColumnName("Street address 2"), DisplayOrder(7), PrintOrder(0), ImportExportExampleData("Filer's Address 2 may  contain between 1 and 40 characters."), SbaPrintColumnName("P-Addr Line 2"), MaxLength(250)]
        string FILERS_address2_
        {
            get;
            set;
        }

        /// <summary>
        /// City allows up to 60 characters, the same limit as the two combined
        /// city/state/country/zip properties at the end of the interface.
        /// </summary>
        [IPayer("City")][ImportExportColumnName("City or town"), DisplayOrder(8), PrintOrder(0), ImportExportExampleData("Filer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc."), SbaPrintColumnName("P-City"), Required, MaxLength(60)]
        string FILERS_city_
        {
            get;
            set;
        }

        /// <summary>
        /// State and country, on both the filer and transferor side, are the only properties tagged
        /// ForceUppercase.
        /// </summary>
        [IPayer("State")][ImportExportColumnName("State or province"), DisplayOrder(9), PrintOrder(0), ImportExportExampleData("Filer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes."), SbaPrintColumnName("P-State"), Required, ForceUppercase, MaxLength(25)]
        string FILERS_state_
        {
            get;
            set;
        }

        /// <summary>
        /// Defaults to "US", and the example text asks for US in this column.
        /// </summary>
        [IPayer("Country")][ImportExportColumnName(" Country"), DisplayOrder(10), PrintOrder(0), ImportExportExampleData("Filer's Country code must be US. Please enter US in the field below."), SbaPrintColumnName("P-Country"), Required, DefaultValue("US"), ForceUppercase, MaxLength(100)]
        string FILERS_country_code_ { get; set; }


        /// <summary>
        /// A 9-digit ZIP with a hyphen after the fifth digit, as in 12345-6789, is 10 characters
        /// and fits within MaxLength(15).
        /// </summary>
        [IPayer("PostalCode")][ImportExportColumnName("ZIP or foreign postal code"), DisplayOrder(11), PrintOrder(0), ImportExportExampleData("Filer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("P-Zip"), Required, MaxLength(15)]
        string FILERS_ZIP_code_
        {
            get;
            set;
        }

        /// <summary>
        /// The filer phone is Required, unlike the transferor phone. Ten digits written with
        /// hyphens, such as 555-555-5555, are 12 characters and fit MaxLength(25).
        /// </summary>
        [IPayer("PhoneNumber")][ImportExportColumnName("Telephone no."), DisplayOrder(12), PrintOrder(0), ImportExportExampleData("Filer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import."), SbaPrintColumnName("P-Phone"), Required, MaxLength(25)]
        string FILERS_telephone_number_
        {
            get;
            set;
        }
        /// <summary>
        /// Neither filer email nor transferor email has an SbaPrintColumnName, and neither is
        /// Required.
        /// </summary>
        [IPayer("Email")][ImportExportColumnName("Email"), DisplayOrder(13), PrintOrder(0), ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol."), MaxLength(250)]
        string FILERS_email_ { get; set; }
        /// <summary>
        /// First of the IRecipient-tagged properties, with the same 11-character limit as the filer
        /// TIN for the hyphenated SSN form.
        /// </summary>
        [IRecipient("TinNumber")][ImportExportColumnName("Transferor's TIN"), DisplayOrder(14), PrintOrder(0), ImportExportExampleData("Transferor's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX."), SbaPrintColumnName("R-TIN"), Required, MaxLength(11)]
        string TRANSFERORS_TIN_
        {
            get;
            set;
        }
		/// <summary>
		/// The first name is not Required. The example text for the last name lets a company enter
		/// its single name there and leave this property blank.
		/// </summary>
		[IRecipient("FirstName")][ImportExportColumnName("Transferor's first name"), DisplayOrder(15), PrintOrder(0), ImportExportExampleData("Transferor's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. "), SbaPrintColumnName("R-First name"), MaxLength(250)]
        string TRANSFERORS_Name1_
        {
            get;
            set;
        }

        /// <summary>
        /// Required, unlike the first name, because a company transferor's only name goes in this
        /// property.
        /// </summary>
        [IRecipient("LastName")][ImportExportColumnName("Transferor's last name"), DisplayOrder(16), PrintOrder(0), ImportExportExampleData("Transferor's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the transferor is a company and only has one name, you can enter it in this field and leave Transferor's First Name blank."), SbaPrintColumnName("R-Last name/Company"), Required, MaxLength(250)]
        string TRANSFERORS_Name2_
        {
            get;
            set;
        }

        /// <summary>
        /// Its IRecipient key is "StreetAddress1", while the filer's first street address uses
        /// IPayer("StreetAddress").
        /// </summary>
        [IRecipient("StreetAddress1"), ImportExportColumnName("Street address 1"), DisplayOrder(17), PrintOrder(0), ImportExportExampleData("Transferor's Address 1 must contain between 1 and 40 characters."), SbaPrintColumnName("R-Addr line 1"), Required, MaxLength(250)]
        string TRANSFERORS_Address1_
        {
            get;
            set;
        }
		[IRecipient("StreetAddress2")][ImportExportColumnName("Street address 2"), DisplayOrder(18), PrintOrder(0), ImportExportExampleData("Transferor's Address 2 may contain between 1 and 40 characters."), SbaPrintColumnName("R-Addr line 2"), MaxLength(250)]
        string TRANSFERORS_Address2_
        {
            get;
            set;
        }

        [IRecipient("City")][ImportExportColumnName("City or town"), DisplayOrder(19), PrintOrder(0), ImportExportExampleData("Transferor's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc."), SbaPrintColumnName("R-City"), Required, MaxLength(60)]
        string TRANSFERORS_city_
        {
            get;
            set;
        }

        [IRecipient("State")][ImportExportColumnName("State or province"), DisplayOrder(20), PrintOrder(0), ImportExportExampleData("Transferor's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference theState Codes Tab for valid state codes."), SbaPrintColumnName("R-State"), Required, ForceUppercase, MaxLength(25)]
        string TRANSFERORS_state_
        {
            get;
            set;
        }

        /// <summary>
        /// Defaults to "US" like the filer country. The example text asks for a two-letter country
        /// code.
        /// </summary>
        [IRecipient("Country")][ImportExportColumnName("Country"), DisplayOrder(21), PrintOrder(0), ImportExportExampleData("Transferor's Country must contain only 2 alpha characters for a valid Country. Reference theCountry CodesTab for valid country codes."), SbaPrintColumnName("R-Country"), Required, DefaultValue("US"), ForceUppercase, MaxLength(100)]
        string TRANSFERORS_country_
        {
            get;
            set;
        }

        [IRecipient("PostalCode")][ImportExportColumnName("ZIP or foreign postal code"), DisplayOrder(22), PrintOrder(0), ImportExportExampleData("Transferor's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number."), SbaPrintColumnName("R-Zip"), Required, MaxLength(15)]
        string TRANSFERORS_ZIP_
        {
            get;
            set;
        }

		/// <summary>
		/// Not Required. The example text begins with "If entered", so an empty value is acceptable
		/// here.
		/// </summary>
		[IRecipient("PhoneNumber")][ImportExportColumnName("Telephone no."), DisplayOrder(23), PrintOrder(0), ImportExportExampleData("If entered, Transferor's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import."), SbaPrintColumnName("R-Phone"), MaxLength(25)]
        string TRANSFERORS_phone_
        {
            get;
            set;
        }

        /// <summary>
        /// The example text links a provided email to a consent request for electronic delivery.
        /// </summary>
        [IRecipient("Email")][ImportExportColumnName("Email"), DisplayOrder(24), PrintOrder(0), ImportExportExampleData("If a transferor email address is provided, we will email the transferor for consent for electronic delivery of tax forms should you choose that service option. If the transferor consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed."), MaxLength(250)]
        string TRANSFERORS_email_
        {
            get;
            set;
        }

        /// <summary>
        /// Box 1. The type is nullable even though the property is Required, so an implementer can
        /// hold an unset date. The example text asks for MM/DD/YYYY.
        /// </summary>
        [ ImportExportColumnName("1 Date of closing"), DisplayOrder(25), PrintOrder(0), ImportExportExampleData("Date of closing must be formatted as MM/DD/YYYY."), SbaPrintColumnName("Box 1 date"), Required]
        DateTime? Date_closing_
        {
            get;
            set;
        }

        /// <summary>
        /// Box 2. No MaxLength applies to a decimal here, and the 12-character limit appears only
        /// in the example text.
        /// </summary>
        [ ImportExportColumnName("2 Gross proceeds"), DisplayOrder(26), PrintOrder(0), ImportExportExampleData("Maximum numeric characters allowed is 12."), SbaPrintColumnName("Box 2 amt"), Required]
        decimal? Gross_proceeds_
        {
            get;
            set;
        }

        /// <summary>
        /// Box 3 allows 120 characters, while its example text states a maximum of 39.
        /// </summary>
        [ ImportExportColumnName("3 Address (including city, state, and ZIP code) or legal description"), DisplayOrder(27), PrintOrder(0), ImportExportExampleData("Address or legal description can contain a maximum of 39 characters."), SbaPrintColumnName("Box 3 line 1"), Required, MaxLength(120)]
        string Address_legal_description_
        {
            get;
            set;
        }

        /// <summary>
        /// Box 4. The type is a nullable bool, and the example text treats a blank value as FALSE,
        /// so null stands for an unchecked box.
        /// </summary>
        [ ImportExportColumnName("4 Check here if the transferor received or will receive property or services as part of the consideration"), DisplayOrder(28), PrintOrder(0), ImportExportExampleData("This field must say TRUE if the transferor received or will receive property (other than cash and consideration treated as cash in figuring gross proceeds) or services as part of the consideration for the property. If not, enter FALSE or leave this field blank. Blank = FALSE."), SbaPrintColumnName("Box 4 CB"), Required]
        bool? transferor_received_property_
        {
            get;
            set;
        }


        /// <summary>
        /// Box 5 follows the same TRUE/FALSE/blank rule as box 4.
        /// </summary>
        [ ImportExportColumnName("5 Check here if the transferor is a foreign person (nonresident alien, foreign partnership, foreign estate, or foreign trust)"), DisplayOrder(29), PrintOrder(0), ImportExportExampleData("This field must say TRUE if the transferor is a foreign person (nonresident alien, foreign partnership, foreign estate, or foreign trust). If not, enter FALSE or leave this field blank. Blank = FALSE."), SbaPrintColumnName("Box 5 CB"), Required]
        bool? transferor_foreign_person_
        {
            get;
            set;
        }


        /// <summary>
        /// Box 6. The heading contains a typographic apostrophe in "Buyer’s", which the other
        /// headings in this interface do not use.
        /// </summary>
        [ ImportExportColumnName("6  Buyer’s part of real estate tax"), DisplayOrder(30), PrintOrder(0), ImportExportExampleData("Maximum numeric characters allowed is 12."), SbaPrintColumnName("Box 6 amt"), Required]
        decimal? Buyers_realestate_tax_
        {
            get;
            set;
        }

        /// <summary>
        /// Account number is Required and limited to 20 characters, matching the example text.
        /// </summary>
        [ ImportExportColumnName("Account number (see instructions)"), DisplayOrder(31), PrintOrder(0), ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters."), SbaPrintColumnName("Account number"), Required, MaxLength(20)]
        string Account_number_
        {
            get;
            set;
        }
        /// <summary>
        /// Required nullable flag whose example text treats a blank value as FALSE.
        /// </summary>
        [ImportExportColumnName("Corrected"), DisplayOrder(32), PrintOrder(0), ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-S for this recipient. Blank=FALSE"), SbaPrintColumnName("Corrected CB"), Required]
        bool? CORRECTED_
        {
            get;
            set;
        }

        /// <summary>
        /// VOID has neither Required nor an SbaPrintColumnName, and its example text is empty.
        /// </summary>
        [ImportExportColumnName("Void"), DisplayOrder(33), PrintOrder(0), ImportExportExampleData("")]
        bool? VOID_
        {
            get;
            set;
        }

        /// <summary>
        /// Has a getter only, so implementers must build the value, presumably from the separate
        /// filer city, state, country and ZIP properties.
        /// </summary>
        [ImportExportColumnName("Filers City State Country Zip"), DisplayOrder(34), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(60)]
        string FILERS_city_state_country_zip_
        {

            get;

        }

        /// <summary>
        /// Has a getter only, the transferor counterpart of the combined filer property above, with
        /// the same 60-character limit.
        /// </summary>
        [ImportExportColumnName("Transferors City State Country Zip"), DisplayOrder(35), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(60)]
        string TRANSFERORS_city_state_country_zip_
        {

            get;

        }

    }
}
