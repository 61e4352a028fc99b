/*
 * Declares the shape of one 1099-R record for 2022 as an interface of nullable properties plus one
 * list-returning method, and carries no logic of its own. Each property holds the rules for its
 * value: DataAnnotations rules (Required, MaxLength, DefaultValue), its import/export column title
 * and example text, its display and print order, and an IPayer or IRecipient tag on the party
 * fields. The properties run as a payer block, then a recipient block, then boxes 1 to 19 in box
 * order, then the account number, two get-only properties and the corrected and void flags. Any
 * shared state or call order belongs to the implementing types.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    [DataInterface]
    [FormTypeAttribute("1099-R")]
    [FormYearAttribute((short)2022)]
    [ImportExportTitle("1099-R")]
    [DisplayOrder(6)]
    public interface I_1099_R : IId
    {
        /// <summary>
        /// This is the only method on the interface and it takes no arguments, so each implementing
        /// type decides what goes in the returned list and whether a fresh list is built per call.
        /// </summary>
        List<String> StateFilingList();

        /// <summary>
        /// MaxLength(11) fits the longest allowed form: an SSN written XXX-XX-XXXX is 11
        /// characters, an EIN written XX-XXXXXXX is 10, and bare digits are 9. Under
        /// DataAnnotations validation a null passes MaxLength but fails Required.
        /// </summary>
        [IPayer("TinNumber")]
        [SbaPrintColumnName("P-TIN")]
        [Required]
        [MaxLength(11)]
        [ImportExportColumnName("Payer's TIN")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        string PAYERS_TIN_ { get; set; }

        /// <summary>
        /// With Required's default settings, a null, empty or whitespace-only name fails
        /// validation, so a blank cell cannot slip through as an empty string.
        /// </summary>
        [IPayer("Name")]
        [SbaPrintColumnName("P-Name 1")]
        [Required]
        [MaxLength(250)]
        [ImportExportColumnName("Payer's name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
        string PAYERS_name_1_ { get; set; }

        /// <summary>
        /// The import/export title "Street address 1" also appears on the recipient's address; the
        /// IPayer versus IRecipient attribute is what tells the two apart.
        /// </summary>
        [IPayer("StreetAddress")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters.")]
        string PAYERS_street_address_1_ { get; set; }
        
        /// <summary>
        /// This address line has no Required, so null or empty is valid. MaxLength ignores null and
        /// only checks a string that is present.
        /// </summary>
        [IPayer("StreetAddress2")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Address 2 may  contain between 1 and 40 characters.")]
        string PAYERS_street_address_2_ { get; set; }

        [IPayer("City")]
        [SbaPrintColumnName("P-City")]
        [Required]
        [MaxLength(60)]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        string PAYERS_city_ { get; set; }
       
        [IPayer("State")]
        [SbaPrintColumnName("P-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        string PAYERS_state_ { get; set; }

        /// <summary>
        /// DefaultValueAttribute from System.ComponentModel is metadata only and assigns nothing
        /// itself. A new instance keeps null here, and fails Required, until some code reads the
        /// attribute and applies "US".
        /// </summary>
        [IPayer("Country")]
        [SbaPrintColumnName("P-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        [ImportExportColumnName("Country")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below.")]
        string PAYERS_country_ { get; set; }

        /// <summary>
        /// A nine-digit code with a hyphen, such as 12345-6789, is 10 characters, well inside the
        /// 15-character limit. The digit-count rule in the example text has no attribute behind it.
        /// </summary>
        [IPayer("PostalCode")]
        [SbaPrintColumnName("P-Zip")]
        [Required]
        [MaxLength(15)]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        string PAYERS_postal_code_ { get; set; }

        /// <summary>
        /// Unlike the recipient's phone, the payer's phone is Required. A 10-digit number with
        /// hyphens added (XXX-XXX-XXXX) is 12 characters, within MaxLength(25).
        /// </summary>
        [IPayer("PhoneNumber")]
        [SbaPrintColumnName("P-Phone")]
        [Required]
        [MaxLength(25)]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        string PAYERS_telephone_no_ { get; set; }

        /// <summary>
        /// The email has no Required and no format attribute, so any string up to 250 characters,
        /// or null, passes the DataAnnotations checks. The @ rule lives only in the example text.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [MaxLength(250)]
        [ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        string Payers_email_ { get; set; }

        /// <summary>
        /// The same 11-character limit as the payer TIN holds here, sized for the hyphenated SSN
        /// form.
        /// </summary>
        [IRecipient("TinNumber")]
        [SbaPrintColumnName("R-TIN")]
        [Required]
        [MaxLength(11)]
        [ImportExportColumnName("Recipient's TIN")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an  EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
        string RECIPIENTS_TIN_ { get; set; }

        /// <summary>
        /// Required rejects null, empty or whitespace, so a record with no first name fails
        /// validation under these attributes.
        /// </summary>
        [IRecipient("FirstName")]
        [SbaPrintColumnName("R-First name")]
        [Required]
        [MaxLength(250)]
        [ImportExportColumnName("Recipient's first name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        string RECIPIENTS_first_name_ { get; set; }

        [IRecipient("LastName")]
        [SbaPrintColumnName("R-Last name/Company")]
        [Required]
        [MaxLength(250)]
        [ImportExportColumnName("Recipient's last name")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.  If an invalid character is entered, there will be an error shown after you import your data.   If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank.")]
        string RECIPIENTS_last_name_ { get; set; }

        [IRecipient("StreetAddress1")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required]
        [MaxLength(250)]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters.")]
        string RECIPIENTS_street_address_1_ { get; set; }
        
        [IRecipient("StreetAddress2")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Address 2 may contain between 1 and 40 characters.")]
        string RECIPIENTS_street_address_2_ { get; set; }

        [IRecipient("City")]
        [SbaPrintColumnName("R-City")]
        [Required]
        [MaxLength(60)]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        string RECIPIENTS_city_ { get; set; }
       
        [IRecipient("State")]
        [SbaPrintColumnName("R-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
        string RECIPIENTS_state_ { get; set; }

        /// <summary>
        /// As with the payer's country, DefaultValue("US") only describes a default; the property
        /// starts null unless something applies it.
        /// </summary>
        [IRecipient("Country")]
        [SbaPrintColumnName("R-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        [ImportExportColumnName("Country")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        string RECIPIENTS_country_ { get; set; }

        [IRecipient("PostalCode")]
        [SbaPrintColumnName("R-Zip")]
        [Required]
        [MaxLength(15)]
        [ImportExportColumnName("ZIP or foreign postal code")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("Recipient's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        string RECIPIENTS_ZIP_ { get; set; }

        /// <summary>
        /// This phone field drops Required, which the payer's phone has, so a recipient may have no
        /// phone number at all.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [SbaPrintColumnName("R-Phone")]
        [MaxLength(25)]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("If entered, Recipient's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        string Recipient_phone_ { get; set; }

        /// <summary>
        /// The recipient email is optional and unformatted at the attribute level; only its
        /// 250-character limit is declared.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [MaxLength(250)]
        [ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
        string Recipient_email_ { get; set; }

        /// <summary>
        /// Required on a nullable decimal fails only when the value is null, so 0 is accepted.
        /// MaxLengthAttribute measures only strings and collections, which is why the 12-character
        /// limit appears solely in the example text for these money boxes.
        /// </summary>
        [SbaPrintColumnName("Box 1 amt")]
        [Required]
        [ImportExportColumnName("1 Gross distribution")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Gross_distribution_ { get; set; }

        [SbaPrintColumnName("Box 2a amt")]
        [Required]
        [ImportExportColumnName("2a Taxable amount")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Taxable_amount_ { get; set; }

        /// <summary>
        /// Under DataAnnotations validation, Required on a bool? fails when the value is null. A
        /// blank entry therefore passes only once it has been turned into false, matching the
        /// "Blank = FALSE" rule in the example text.
        /// </summary>
        [SbaPrintColumnName("Box 2b tax not det CB 1")]
        [Required]
        [ImportExportColumnName("2b Taxable amount not determined")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if you are unable to reasonably obtain the data needed to compute the taxable amount. In addition, it must say TRUE if you are an FFI reporting in box 1 to satisfy your chapter 4 reporting requirement under the election described in Regulations section 1.1471-4(d)(5)(i)(B). If not, enter FALSE or leave this field blank. Blank = FALSE. If you check this box, leave box 2a blank; but see Traditional, SEP, or SIMPLE IRA, earlier. Except for IRAs, make every effort to compute the taxable amount.")]
        bool? Taxable_amount_notDetermined_ { get; set; }

        [SbaPrintColumnName("Box 2b total dist CB 2")]
        [Required]
        [ImportExportColumnName("2b Total distribution")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("This field must say TRUE if the payment shown in box 1 is a total distribution. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        bool? Total_distribution_ { get; set; }


        [SbaPrintColumnName("Box 3 amt")]
        [Required]
        [ImportExportColumnName("3 Capital gain (included in box 2a)")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Capital_gain_ { get; set; }

        [SbaPrintColumnName("Box 4 amt")]
        [Required]
        [ImportExportColumnName("4 Federal income tax withheld")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Federal_income_ { get; set; }
        
        [SbaPrintColumnName("Box 5 amt")]
        [Required]
        [ImportExportColumnName("5 Employee contributions/ Designated Roth contributions or insurance premiums")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Employee_contributions_ { get; set; }
        
        [SbaPrintColumnName("Box 6 amt")]
        [Required]
        [ImportExportColumnName("6 Net unrealized appreciation in employer's securities")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Net_unrealized_appreciation_ { get; set; }

        /// <summary>
        /// MaxLength(2) allows at most two code characters, so a one-character code and a
        /// two-character combination both fit. A third character fails validation.
        /// </summary>
        [SbaPrintColumnName("Box 7 code")]
        [Required]
        [MaxLength(2)]
        [ImportExportColumnName("7 Distribution code(s)")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter only the alpha-numeric character(s) of the code. The maximum number of characters is 2.")]
        string Distribution_codes1_ { get; set; }

        /// <summary>
        /// Like the other checkbox properties, this field is a Required bool?: true checks the box,
        /// false leaves it clear, and null fails validation.
        /// </summary>
        [SbaPrintColumnName("Box 7 CB")]
        [Required]
        [ImportExportColumnName("IRA/SEP/SIMPLE")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to have IRA/SEP/SIMPLE box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        bool? IRA_SEP_Simple_ { get; set; }

        [SbaPrintColumnName("Box 8 amt")]
        [Required]
        [ImportExportColumnName("8 Other $")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Other_ { get; set; }

        /// <summary>
        /// This percentage is an int? with no Range attribute, so values above 99 or below 0 are
        /// not blocked by any attribute shown. The two-digit limit exists only in the example text.
        /// </summary>
        [SbaPrintColumnName("Box 8 Percent")]
        [Required]
        [ImportExportColumnName("8 Other %")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 2.")]
        int? Other_percentage_ { get; set; }
        [SbaPrintColumnName("Box 9a Percent")]
        [Required]
        [ImportExportColumnName("9a Your percentage of total distribution %")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 2.")]
        int? Percentage_of_distribution_ { get; set; }

        [SbaPrintColumnName("Box 9b amt")]
        [Required]

        [ImportExportColumnName("9b Total employee contributions $")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Total_employee_contributions_ { get; set; }
        
        [SbaPrintColumnName("Box 10 amt")]
        [Required]
        [ImportExportColumnName("10 Amount allocable to IRR within 5 years")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Amt_allocable_IRR_ { get; set; }
        
        /// <summary>
        /// The year is stored as a number, so an entry of 2015 arrives as the int 2015. Nothing
        /// here checks that it has four digits.
        /// </summary>
        [SbaPrintColumnName("Box 11 Desc")]
        [Required]
        [ImportExportColumnName("11  1st year of desig. Roth contrib.")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("1st year of desig. Roth contrib. must be formatted as YYYY.")]
        int? _1styear_desig_RothContrib_ { get; set; }
        
        [SbaPrintColumnName("Box 12 Fatca CB")]
        [Required]
        [ImportExportColumnName("12 FATCA filing requirement")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to have FATCA filing requirement box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        bool? FATCA_filiing_requirement_ { get; set; }
        
        /// <summary>
        /// The value is a DateTime?, so an entry such as 03/15/2022 has to be parsed into a date
        /// before it is stored. The MM/DD/YYYY form is stated only in the example text.
        /// </summary>
        [SbaPrintColumnName("Box 13 Payment Date")]
        [Required]
        [ImportExportColumnName("13 Date of payment")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("Date of payment must be formatted as MM/DD/YYYY.")]
        DateTime? Date_of_PMT_ { get; set; }
        
        [SbaPrintColumnName("Box 14 amt line 1")]
        [Required]

        [ImportExportColumnName("14 State tax withheld")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? State_tax_withheld_a_ { get; set; }
        
        [SbaPrintColumnName("Box 15 State Line 1")]
        [Required]
        [MaxLength(2)]
        [ImportExportColumnName("15 State")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        string State_ID_a_ { get; set; }
        
        [SbaPrintColumnName("Box 15 ID Number Line 1")]
        [Required]
        [MaxLength(20)]
        [ImportExportColumnName("15 Payer's state no.")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        string State_No_a_ { get; set; }
        
        [SbaPrintColumnName("Box 16 amt line 1")]
        [Required]

        [ImportExportColumnName("16 State distribution")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? State_distribution_a_ { get; set; }
        
        [SbaPrintColumnName("Box 14 amt line 2")]
        [Required]

        [ImportExportColumnName("14 State tax withheld")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? State_tax_withheld_b_ { get; set; }
        
        [SbaPrintColumnName("Box 15 State Line 2")]
        [Required]
        [MaxLength(2)]
        [ImportExportColumnName("15 State")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters.")]
        string State_ID_b_ { get; set; }
        
        [SbaPrintColumnName("Box 15 ID Number Line 2")]
        [Required]
        [MaxLength(20)]
        [ImportExportColumnName("15 Payer's state no.")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        string State_No_b_ { get; set; }
        
        [SbaPrintColumnName("Box 16 amt line 2")]
        [Required]

        [ImportExportColumnName("16 State distribution")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? State_distribution_b_ { get; set; }

        [SbaPrintColumnName("Box 17 amt line 1")]
        [Required]

        [ImportExportColumnName("17 Local tax withheld")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Local_tax_withheld_a_ { get; set; }
        
        /// <summary>
        /// MaxLength(20) is the length enforced by the attributes for the locality name; the text
        /// limit of 15 is not backed by any attribute here.
        /// </summary>
        [SbaPrintColumnName("Box 18 Locality Line 1")]
        [Required]
        [MaxLength(20)]
        [ImportExportColumnName("18 Name of locality")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 15.")]
        string name_of_locality_a_{ get; set; }
        
        [SbaPrintColumnName("Box 19 amt line 1")]
        [Required]

        [ImportExportColumnName("19 Local distribution")]
        [DisplayOrder(50)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? local_distribution_a_ { get; set; }
        
        [SbaPrintColumnName("Box 17 amt line 2")]
        [Required]

        [ImportExportColumnName("17 Local tax withheld")]
        [DisplayOrder(51)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? Local_tax_withheld_b_ { get; set; }

        [SbaPrintColumnName("Box 18 Locality Line 2")]
        [Required]
        [MaxLength(20)]
        [ImportExportColumnName("18 Name of locality")]
        [DisplayOrder(52)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 15.")]
        string name_of_locality_b_{ get; set; }
        
        [SbaPrintColumnName("Box 19 amt line 2")]
        [Required]

        [ImportExportColumnName("19 Local distribution")]
        [DisplayOrder(53)]
        [PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 12.")]
        decimal? local_distribution_b_ { get; set; }

        /// <summary>
        /// The account number is Required, so an empty value fails validation. Up to 20 characters
        /// are allowed by MaxLength.
        /// </summary>
        [SbaPrintColumnName("Account number")]
        [Required]
        [MaxLength(20)]
        [ImportExportColumnName("Account number (see instructions)")]
        [DisplayOrder(54)]
        [PrintOrder(0)]
        [ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters.")]
        string Account_number_ { get; set; }

        /// <summary>
        /// This property has only a getter, so implementations must produce its value from their
        /// own state; nothing can assign it through the interface. It has no SbaPrintColumnName and
        /// no Required, and MaxLength(60) still applies to whatever string it returns.
        /// </summary>
        [MaxLength(60)]

        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(55)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        string PAYERS_city_state_country_zip_
        {
            get;
        }

        /// <summary>
        /// This mirrors the payer's get-only property on the recipient side, with the same
        /// 60-character limit on the returned string.
        /// </summary>
        [MaxLength(60)]

        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(56)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        string RECIPIENTS_city_state_country_zip_
        {
            get;
        }

        /// <summary>
        /// The corrected flag has no Required, unlike the box checkboxes above, so null is valid
        /// and the example text treats blank as false.
        /// </summary>
        [SbaPrintColumnName("Corrected CB")]

        [ImportExportColumnName("Corrected")]
        [DisplayOrder(57)]
        [PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-R for this recipient. Blank=FALSE")]
        bool? CORRECTED_ { get; set; }



        /// <summary>
        /// The void flag has no SbaPrintColumnName, unlike the corrected flag, and is also not
        /// Required, so a null value passes validation.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(58)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }
    }
}
