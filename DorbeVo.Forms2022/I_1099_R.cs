using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
	/// <summary>
	/// 1099-R
	/// </summary>
	[FormType("1099-R")]
	[FormYear(2022)]
	[ImportExportTitle("1099-R")]
	[DataInterface]
	[DisplayOrder(6)]
	public interface I_1099_R : IId
	{
		#region Payer
		/// <summary>
		/// PAYER Tax ID
		/// </summary>
		[IPayer("TinNumber")]
		[ImportExportColumnName("Payer's TIN")]
		[ImportExportExampleData("Payer's Tax ID must be 9 numeric digits as an EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
		[DisplayOrder(1)]
		[SbaPrintColumnName("P-TIN")]
		[PrintOrder(0)]
		[MaxLength(11)]
		[Required]
		string PAYERS_TIN_ { get; set; }

		/// <summary>
		/// PAYER Name 1
		/// </summary>
		[IPayer("Name")]
		[ImportExportColumnName("Payer's name")]
		[ImportExportExampleData("Payer's Name must contain between 1 and 40 characters.")]
		[DisplayOrder(2)]
		[SbaPrintColumnName("P-Name 1")]
		[PrintOrder(0)]
		[MaxLength(250)]
		[Required]
		string PAYERS_name_1_ { get; set; }

		/// <summary>
		/// PAYER Street address 1
		/// </summary>
		[IPayer("StreetAddress")]
		[ImportExportColumnName("Street address 1")]
		[ImportExportExampleData("Payer's Address 1 must contain between 1 and 40 characters.")]
		[DisplayOrder(3)]
		[SbaPrintColumnName("P-Addr Line 1")]
		[PrintOrder(0)]
		[MaxLength(250)]
		[Required]
		string PAYERS_street_address_1_ { get; set; }

		/// <summary>
		/// PAYER Street address 2
		/// </summary>
		[IPayer("StreetAddress2")]
		[ImportExportColumnName("Street address 2")]
		[ImportExportExampleData("Payer's Address 2 may  contain between 1 and 40 characters.")]
		[DisplayOrder(4)]
		[SbaPrintColumnName("P-Addr Line 2")]
		[PrintOrder(0)]
		[MaxLength(250)]
		string PAYERS_street_address_2_ { get; set; }

		/// <summary>
		/// PAYER City
		/// </summary>
		[IPayer("City")]
		[ImportExportColumnName("City or town")]
		[ImportExportExampleData("Payer's City or Town must contain between 1 and 40 characters.  The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[DisplayOrder(5)]
		[SbaPrintColumnName("P-City")]
		[PrintOrder(0)]
		[MaxLength(60)]
		[Required]
		string PAYERS_city_ { get; set; }

		/// <summary>
		/// PAYER State
		/// </summary>
		[IPayer("State")]
		[ImportExportColumnName("State or province")]
		[ImportExportExampleData("Payer's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
		[DisplayOrder(6)]
		[SbaPrintColumnName("P-State")]
		[PrintOrder(0)]
		[ForceUppercase]
		[MaxLength(25)]
		[Required]
		string PAYERS_state_ { get; set; }

		/// <summary>
		/// PAYER Country
		/// </summary>
		[IPayer("Country")]
		[ImportExportColumnName("Country")]
		[ImportExportExampleData("Payer's Country code must be US. Please enter US in the field below.")]
		[DisplayOrder(7)]
		[DefaultValue("US")]
		[SbaPrintColumnName("P-Country")]
		[PrintOrder(0)]
		[ForceUppercase]
		[MaxLength(100)]
		[Required]
		string PAYERS_country_ { get; set; }

		/// <summary>
		/// PAYER Zip Code
		/// </summary>
		[IPayer("PostalCode")]
		[ImportExportColumnName("ZIP or foreign postal code")]
		[ImportExportExampleData("Payer's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[DisplayOrder(8)]
		[SbaPrintColumnName("P-Zip")]
		[PrintOrder(0)]
		[MaxLength(15)]
		[Required]
		string PAYERS_postal_code_ { get; set; }

		/// <summary>
		/// PAYER Telephone number
		/// </summary>
		[IPayer("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[DisplayOrder(9)]
		[ImportExportExampleData("Payer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[SbaPrintColumnName("P-Phone")]
		[PrintOrder(0)]
		[MaxLength(25)]
		[Required]
		string PAYERS_telephone_no_ { get; set; }

		/// <summary>
		/// PAYER email
		/// </summary>
		[IPayer("Email")]
		[ImportExportColumnName("Email")]
		[ImportExportExampleData("If added, Payer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[MaxLength(250)]
		string Payers_email_ { get; set; }
		#endregion

		#region Recipient
		/// <summary>
		/// RECIPIENT Tax ID Number
		/// </summary>
		[IRecipient("TinNumber")]
		[ImportExportColumnName("Recipient's TIN")]
		[ImportExportExampleData("Recipient's Tax ID must be 9 numeric digits as an  EIN XX-XXXXXXX, SSN XXX-XX-XXXX, or Unknown XXXXXXXXX.")]
		[DisplayOrder(11)]
		[SbaPrintColumnName("R-TIN")]
		[PrintOrder(0)]
		[MaxLength(11)]
		[Required]
		string RECIPIENTS_TIN_ { get; set; }

		/// <summary>
		/// RECIPIENT First Name 
		/// </summary>
		[IRecipient("FirstName")]
		[ImportExportColumnName("Recipient's first name")]
		[ImportExportExampleData("Recipient's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
		[SbaPrintColumnName("R-First name")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[MaxLength(250)]
		[Required]
		string RECIPIENTS_first_name_ { get; set; }

		/// <summary>
		/// RECIPIENT Last Name
		/// </summary>
		[IRecipient("LastName")]
		[ImportExportColumnName("Recipient's last name")]
		[ImportExportExampleData("Recipient's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand.  If an invalid character is entered, there will be an error shown after you import your data.   If the recipient is a company and only has one name, you can enter it in this field and leave Recipient's First Name blank.")]
		[SbaPrintColumnName("R-Last name/Company")]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[MaxLength(250)]
		[Required]
		string RECIPIENTS_last_name_ { get; set; }

		/// <summary>
		/// RECIPIENT Street Address 1
		/// </summary>
		[IRecipient("StreetAddress1")]
		[ImportExportColumnName("Street address 1")]
		[ImportExportExampleData("Recipient's Address 1 must contain between 1 and 40 characters.")]
		[DisplayOrder(14)]
		[SbaPrintColumnName("R-Addr line 1")]
		[PrintOrder(0)]
		[MaxLength(250)]
		[Required]
		string RECIPIENTS_street_address_1_ { get; set; }

		/// <summary>
		/// RECIPIENT Street Address 2
		/// </summary>
		[IRecipient("StreetAddress2")]
		[ImportExportColumnName("Street address 2")]
		[ImportExportExampleData("Recipient's Address 2 may contain between 1 and 40 characters.")]
		[DisplayOrder(15)]
		[SbaPrintColumnName("R-Addr line 2")]
		[PrintOrder(0)]
		[MaxLength(250)]
		string RECIPIENTS_street_address_2_ { get; set; }

		/// <summary>
		/// RECIPIENT City
		/// </summary>
		[IRecipient("City")]
		[ImportExportColumnName("City or town")]
		[ImportExportExampleData("Recipient's City or Town must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
		[DisplayOrder(16)]
		[SbaPrintColumnName("R-City")]
		[PrintOrder(0)]
		[MaxLength(60)]
		[Required]
		string RECIPIENTS_city_ { get; set; }

		/// <summary>
		/// RECIPIENT State
		/// </summary>
		[IRecipient("State")]
		[ImportExportColumnName("State or province")]
		[ImportExportExampleData("Recipient's State or Province must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes Tab for valid state codes.")]
		[DisplayOrder(17)]
		[SbaPrintColumnName("R-State")]
		[PrintOrder(0)]
		[ForceUppercase]
		[MaxLength(25)]
		[Required]
		string RECIPIENTS_state_ { get; set; }

		/// <summary>
		/// RECIPIENT Country Code
		/// </summary>
		[IRecipient("Country")]
		[ImportExportColumnName("Country")]
		[ImportExportExampleData("Recipient's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
		[DisplayOrder(18)]
		[DefaultValue("US")]
		[SbaPrintColumnName("R-Country")]
		[PrintOrder(0)]
		[ForceUppercase]
		[MaxLength(100)]
		[Required]
		string RECIPIENTS_country_ { get; set; }

		/// <summary>
		/// RECIPIENT Zip Code
		/// </summary>
		[IRecipient("PostalCode")]
		[ImportExportColumnName("ZIP or foreign postal code")]
		[ImportExportExampleData("Recipient's ZIP or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
		[DisplayOrder(19)]
		[SbaPrintColumnName("R-Zip")]
		[PrintOrder(0)]
		[MaxLength(15)]
		[Required]
		string RECIPIENTS_ZIP_ { get; set; }

		/// <summary>
		/// RECIPIENT Telephone Number
		/// </summary>
		[IRecipient("PhoneNumber")]
		[ImportExportColumnName("Telephone no.")]
		[ImportExportExampleData("If entered, Recipient's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
		[DisplayOrder(20)]
		[SbaPrintColumnName("R-Phone")]
		[PrintOrder(0)]
		[MaxLength(25)]
		string Recipient_phone_ { get; set; }

		/// <summary>
		/// RECIPIENT email
		/// </summary>
		[IRecipient("Email")]
		[ImportExportColumnName("Email")]
		[ImportExportExampleData("If a recipient email address is provided, we will email the recipient for consent for electronic delivery of tax forms should you choose that service option. If the recipient consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[MaxLength(250)]
		string Recipient_email_ { get; set; }
		#endregion

		#region Form Body
		/// <summary>
		/// Gross distribution
		/// </summary>
		[ImportExportColumnName("1 Gross distribution")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(22)]
		[SbaPrintColumnName("Box 1 amt")]
		[PrintOrder(0)]
		[Required]
		decimal? Gross_distribution_ { get; set; }

		/// <summary>
		/// Taxable amount
		/// </summary>
		[ImportExportColumnName("2a Taxable amount")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(23)]
		[SbaPrintColumnName("Box 2a amt")]
		[PrintOrder(0)]
		[Required]
		decimal? Taxable_amount_ { get; set; }

		/// <summary>
        /// Taxable amount not determined
        /// </summary>
        [ImportExportColumnName("2b Taxable amount not determined")]
        [ImportExportExampleData("This field must say TRUE if you are unable to reasonably obtain the data needed to compute the taxable amount. In addition, it must say TRUE if you are an FFI reporting in box 1 to satisfy your chapter 4 reporting requirement under the election described in Regulations section 1.1471-4(d)(5)(i)(B). If not, enter FALSE or leave this field blank. Blank = FALSE. If you check this box, leave box 2a blank; but see Traditional, SEP, or SIMPLE IRA, earlier. Except for IRAs, make every effort to compute the taxable amount.")]
        [DisplayOrder(24)]
		[SbaPrintColumnName("Box 2b tax not det CB 1")]
		[PrintOrder(0)]
		[Required]
        bool? Taxable_amount_notDetermined_ { get; set; }

        /// <summary>
        /// Total distribution
        /// </summary>
        [ImportExportColumnName("2b Total distribution")]
        [ImportExportExampleData("This field must say TRUE if the payment shown in box 1 is a total distribution. If not, enter FALSE or leave this field blank. Blank = FALSE.")]
        [DisplayOrder(25)]
		[SbaPrintColumnName("Box 2b total dist CB 2")]
		[PrintOrder(0)]
		[Required]
		bool? Total_distribution_ { get; set; }

        /// <summary>
		/// Capital Gain
		/// </summary>
		[ImportExportColumnName("3 Capital gain (included in box 2a)")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(26)]
		[SbaPrintColumnName("Box 3 amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Capital_gain_ { get; set; }

		/// <summary>
		/// Federal income tax withheld
		/// </summary>
		[ImportExportColumnName("4 Federal income tax withheld")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(27)]
		[SbaPrintColumnName("Box 4 amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Federal_income_ { get; set; }

		/// <summary>
		/// Employee contributions/ Designated Roth contributions or insurance premiums
		/// </summary>
		[ImportExportColumnName("5 Employee contributions/ Designated Roth contributions or insurance premiums")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(28)]
		[SbaPrintColumnName("Box 5 amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Employee_contributions_ { get; set; }

		/// <summary>
		/// Net unrealized appreciation in employer's securities
		/// </summary>
		[ImportExportColumnName("6 Net unrealized appreciation in employer's securities")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(29)]
		[SbaPrintColumnName("Box 6 amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Net_unrealized_appreciation_ { get; set; }

		/// <summary>
		/// Distribution code(s)
		/// </summary>
		[ImportExportColumnName("7 Distribution code(s)")]
		[ImportExportExampleData("Enter only the alpha-numeric character(s) of the code. The maximum number of characters is 2.")]
		[DisplayOrder(30)]
		[SbaPrintColumnName("Box 7 code")]
		[PrintOrder(0)]
		[MaxLength(2)]
		[Required]
		string Distribution_codes1_ { get; set; }

		/// <summary>
		/// IRA/SEP/SIMPLE
		/// </summary>
		[ImportExportColumnName("IRA/SEP/SIMPLE")]
		[ImportExportExampleData("Enter TRUE to have IRA/SEP/SIMPLE box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[DisplayOrder(31)]
		[SbaPrintColumnName("Box 7 CB")]
		[PrintOrder(0)]
		[Required]
		bool? IRA_SEP_Simple_ { get; set; }

		/// <summary>
		/// Other $
		/// </summary>
		[ImportExportColumnName("8 Other $")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(32)]
		[SbaPrintColumnName("Box 8 amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Other_ { get; set; }

		/// <summary>
		/// Other %
		/// </summary>
		[ImportExportColumnName("8 Other %")]
		[ImportExportExampleData("Maximum numeric characters allowed is 2.")]
		[DisplayOrder(33)]
		[SbaPrintColumnName("Box 8 Percent")]
        [PrintOrder(0)]
        [Required]
        int? Other_percentage_ { get; set; }

		/// <summary>
		/// Your percentage of total distribution
		/// </summary>
		[ImportExportColumnName("9a Your percentage of total distribution %")]
		[ImportExportExampleData("Maximum numeric characters allowed is 2.")]
		[DisplayOrder(33)]
		[SbaPrintColumnName("Box 9a Percent")]
        [PrintOrder(0)]
        [Required]
        int? Percentage_of_distribution_ { get; set; }

		/// <summary>
		/// Total employee contributions 
		/// </summary>
		[ImportExportColumnName("9b Total employee contributions $")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(34)]
		[SbaPrintColumnName("Box 9b amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Total_employee_contributions_ { get; set; }

		/// <summary>
		/// Amount allocable to IRR within 5 years
		/// </summary>
		[ImportExportColumnName("10 Amount allocable to IRR within 5 years")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(36)]
		[SbaPrintColumnName("Box 10 amt")]
        [PrintOrder(0)]
        [Required]
        decimal? Amt_allocable_IRR_ { get; set; }

		/// <summary>
		/// 1st year of desig. Roth contrib.
		/// </summary>
		[ImportExportColumnName("11  1st year of desig. Roth contrib.")]
		[ImportExportExampleData("1st year of desig. Roth contrib. must be formatted as YYYY.")]
		[DisplayOrder(37)]
		[SbaPrintColumnName("Box 11 Desc")]
        [PrintOrder(0)]
        [Required]
        int? _1styear_desig_RothContrib_ { get; set; }

		/// <summary>
		/// FATCA filing requirement
		/// </summary>
		[ImportExportColumnName("12 FATCA filing requirement")]
		[ImportExportExampleData("Enter TRUE to have FATCA filing requirement box checked. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
		[DisplayOrder(38)]
		[SbaPrintColumnName("Box 12 Fatca CB")]
		[PrintOrder(0)]
		[Required]
		bool? FATCA_filiing_requirement_ { get; set; }

		/// <summary>
		/// Date of payment
		/// </summary>
		[ImportExportColumnName("13 Date of payment")]
		[ImportExportExampleData("Date of payment must be formatted as MM/DD/YYYY.")]
		[DisplayOrder(39)]
		[SbaPrintColumnName("Box 13 Payment Date")]
        [PrintOrder(0)]
        [Required]
        DateTime? Date_of_PMT_ { get; set; }

		/// <summary>
		/// State tax withheld
		/// </summary>
		[ImportExportColumnName("14 State tax withheld")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(40)]
		[SbaPrintColumnName("Box 14 amt line 1")]
        [PrintOrder(0)]
        [Required]
        decimal? State_tax_withheld_a_ { get; set; }

		/// <summary>
		/// State
		/// </summary>
		[ImportExportColumnName("15 State")]
		[ImportExportExampleData("State Code must contain only 2 alpha characters.")]
		[DisplayOrder(41)]
		[SbaPrintColumnName("Box 15 State Line 1")]
		[PrintOrder(0)]
		[MaxLength(2)]
		[Required]
		string State_ID_a_ { get; set; }

		/// <summary>
		/// Payer's state no.
		/// </summary>
		[ImportExportColumnName("15 Payer's state no.")]
		[ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
		[DisplayOrder(42)]
		[SbaPrintColumnName("Box 15 ID Number Line 1")]
		[PrintOrder(0)]
		[MaxLength(20)]
		[Required]
		string State_No_a_ { get; set; }

		/// <summary>
		/// State distribution
		/// </summary>
		[ImportExportColumnName("16 State distribution")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(43)]
		[SbaPrintColumnName("Box 16 amt line 1")]
        [PrintOrder(0)]
        [Required]
        decimal? State_distribution_a_ { get; set; }

		/// <summary>
		/// State tax withheld
		/// </summary>
		[ImportExportColumnName("14 State tax withheld")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(44)]
		[SbaPrintColumnName("Box 14 amt line 2")]
        [PrintOrder(0)]
        [Required]
        decimal? State_tax_withheld_b_ { get; set; }

		/// <summary>
		/// State
		/// </summary>
		[ImportExportColumnName("15 State")]
		[ImportExportExampleData("State Code must contain only 2 alpha characters.")]
		[DisplayOrder(45)]
		[SbaPrintColumnName("Box 15 State Line 2")]
		[PrintOrder(0)]
		[MaxLength(2)]
		[Required]
		string State_ID_b_ { get; set; }

		/// <summary>
		/// Payer's state no.
		/// </summary>
		[ImportExportColumnName("15 Payer's state no.")]
		[ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
		[DisplayOrder(46)]
		[SbaPrintColumnName("Box 15 ID Number Line 2")]
		[PrintOrder(0)]
		[MaxLength(20)]
		[Required]
		string State_No_b_ { get; set; }

		/// <summary>
		/// State distribution
		/// </summary>
		[ImportExportColumnName("16 State distribution")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(47)]
		[SbaPrintColumnName("Box 16 amt line 2")]
        [PrintOrder(0)]
        [Required]
        decimal? State_distribution_b_ { get; set; }

		/// <summary>
		/// Local tax withheld
		/// </summary>
		[ImportExportColumnName("17 Local tax withheld")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(48)]
		[SbaPrintColumnName("Box 17 amt line 1")]
        [PrintOrder(0)]
        [Required]
        decimal? Local_tax_withheld_a_ { get; set; }

		/// <summary>
		/// Name of locality
		/// </summary>
		[ImportExportColumnName("18 Name of locality")]
		[ImportExportExampleData("Maximum alpha characters allowed is 15.")]
		[DisplayOrder(49)]
		[SbaPrintColumnName("Box 18 Locality Line 1")]
		[PrintOrder(0)]
		[MaxLength(20)]
		[Required]
		string name_of_locality_a_ { get; set; }

		/// <summary>
		/// Local distribution
		/// </summary>
		[ImportExportColumnName("19 Local distribution")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(50)]
		[SbaPrintColumnName("Box 19 amt line 1")]
        [PrintOrder(0)]
        [Required]
        decimal? local_distribution_a_ { get; set; }

		/// <summary>
		/// Local tax withheld
		/// </summary>
		[ImportExportColumnName("17 Local tax withheld")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(51)]
		[SbaPrintColumnName("Box 17 amt line 2")]
        [PrintOrder(0)]
        [Required]
        decimal? Local_tax_withheld_b_ { get; set; }

		/// <summary>
		/// Name of locality
		/// </summary>
		[ImportExportColumnName("18 Name of locality")]
		[ImportExportExampleData("Maximum alpha characters allowed is 15.")]
		[DisplayOrder(52)]
		[SbaPrintColumnName("Box 18 Locality Line 2")]
		[PrintOrder(0)]
		[MaxLength(20)]
		[Required]
		string name_of_locality_b_ { get; set; }

		/// <summary>
		/// Local distribution
		/// </summary>
		[ImportExportColumnName("19 Local distribution")]
		[ImportExportExampleData("Maximum numeric characters allowed is 12.")]
		[DisplayOrder(53)]
		[SbaPrintColumnName("Box 19 amt line 2")]
        [PrintOrder(0)]
        [Required]
        decimal? local_distribution_b_ { get; set; }

		/// <summary>
		/// Account number
		/// </summary>
		[ImportExportColumnName("Account number (see instructions)")]
		[ImportExportExampleData("Account Number can contain up to 20 alpha-numeric characters.")]
		[DisplayOrder(54)]
		[SbaPrintColumnName("Account number")]
		[PrintOrder(0)]
		[MaxLength(20)]
		[Required]
		string Account_number_ { get; set; }

		/// <summary>
		/// This property has only a getter, so nothing written through this interface can set it,
		/// and its value comes from the implementing type. It still carries an
		/// ImportExportColumnName, a DisplayOrder and a MaxLength of 60 like the settable fields.
		/// Unlike the payer fields above, it has neither Required nor an SbaPrintColumnName.
		/// </summary>
		[ImportExportColumnName("Payers City State Country Zip")]
		[ImportExportExampleData("")]
		[DisplayOrder(55)]
		[PrintOrder(0)]
		[MaxLength(60)]
		string PAYERS_city_state_country_zip_ { get; }

		/// <summary>
		/// This is the recipient counterpart of the payer summary above, and it is also get-only
		/// with no Required or print column name. Its DisplayOrder of 56 places it after the
		/// account number (54) and the payer summary (55), not beside the recipient address fields
		/// (14 to 19). Anything ordered by DisplayOrder therefore lists both summaries after the
		/// form-body boxes.
		/// </summary>
		[ImportExportColumnName("Recipients City State Country Zip")]
		[ImportExportExampleData("")]
		[DisplayOrder(56)]
		[PrintOrder(0)]
		[MaxLength(60)]
		string RECIPIENTS_city_state_country_zip_ { get; }

		/// <summary>
		/// Corrected
		/// </summary>
		[ImportExportColumnName("Corrected")]
		[ImportExportExampleData("Enter TRUE if this is a corrected form for a previously submitted 1099-R for this recipient. Blank=FALSE")]
		[DisplayOrder(57)]
		[SbaPrintColumnName("Corrected CB")]
		[PrintOrder(0)]
		bool? CORRECTED_ { get; set; }


		/// <summary>
		/// Void
		/// </summary>
		[ImportExportColumnName("Void")]
		[ImportExportExampleData("")]
		[DisplayOrder(58)]
		[PrintOrder(0)]
		bool? VOID_ { get; set; }


		#endregion  Form Body


		#region List of States for State Filing

		/// <summary>
		/// This is the only method in the interface, and it carries none of the column, order,
		/// length or validation attributes that the properties use. It returns a List&lt;string&gt;
		/// whose content the implementing type decides. The region name ties it to state filing,
		/// while the form's own state boxes hold at most two codes, in State_ID_a_ and State_ID_b_.
		/// </summary>
		System.Collections.Generic.List<string> StateFilingList();

		#endregion
	}
}
