/*
 * Declares the data contract for one 2022 W-2G record: an interface that classes elsewhere
 * implement. It has one method plus get/set properties for the winner, the payer, the wager, the
 * amounts, and the state and local data. Two composite address properties have a getter only, so
 * an implementer has to produce their values. Each property carries attributes for its
 * import/export column name, display order, print order, example data, and in many cases a maximum
 * length or a Required mark. Nothing in the interface itself reads these attributes or checks
 * values against them.
 */
using System;

namespace DorbeVo.Forms2022
{
	/// <summary>
	/// These class-level attributes identify the interface as year 2022, form type "W-2G", with
	/// import/export title "W-2G" and display order 18. Code that finds forms by these attribute
	/// values sees only these strings and numbers, so renaming the interface leaves them unchanged.
	/// </summary>
	[DataInterface]
	[FormYear(2022)]
	[FormType("W-2G")]
	[ImportExportTitle("W-2G")]
	[DisplayOrder(18)]
    public interface IW_2G : IId
    {
        /// <summary>
        /// This is the only method in the contract, and unlike the properties it has no column,
        /// order or length attributes. Its contents come entirely from the implementer, and the
        /// return type is a mutable List, so a caller can change whatever list it receives.
        /// </summary>
        System.Collections.Generic.List<string> StateFilingList();
        /// <summary>
        /// Void
        /// </summary>
        [ImportExportColumnName("Void")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> VOID_
        {
            // Because this is a nullable Boolean, null, true and false are three separate states,
            // so an unset Void box differs from an explicit false. Its DisplayOrder of 0 is shared
            // with For_calendar_year_.
            get;
            set;
        }
        /// <summary>
        /// For Calendar Year
        /// </summary>
        [ImportExportColumnName("For Calendar Year")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(2)]
        String For_calendar_year_
        {
            // MaxLength(2) limits this string to two characters. "22" fits within that limit, but
            // "2022" is twice as long.
            get;
            set;
        }
        /// <summary>
        /// Corrected
        /// </summary>
        [ImportExportColumnName("Corrected")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> CORRECTED_
        {
            // This property shares DisplayOrder 1 with Payer_phone_. Across the interface the
            // values 0, 1, 2, 5, 6, 7 and 8 each appear on two properties, so sorting by
            // DisplayOrder alone leaves ties.
            get;
            set;
        }
        /// <summary>
        /// Payer Phone
        /// </summary>
        [ImportExportColumnName("Payer Phone")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(14)]
        String Payer_phone_
        {
            // This 14-character phone sits beside PAYERS_Telephone_number_, which allows 15
            // characters. The interface does not link the two, so each has to be set on its own.
            get;
            set;
        }
        /// <summary>
        /// Winners Name1
        /// </summary>
        [ImportExportColumnName("Winners Name1")]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String WINNERS_name1_
        {
            // Only the first winner name line is marked Required; WINNERS_name2_ has the same
            // 40-character limit but no Required mark.
            get;
            set;
        }
        /// <summary>
        /// Recipient Phone
        /// </summary>
        [ImportExportColumnName("Recipient Phone")]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(14)]
        String Recipient_phone_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners Name2
        /// </summary>
        [ImportExportColumnName("Winners Name2")]
		[DisplayOrder(3)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
        String WINNERS_name2_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners City
        /// </summary>
        [ImportExportColumnName("Winners City")]
		[DisplayOrder(4)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String WINNERS_city_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners State
        /// </summary>
        [ImportExportColumnName("Winners State")]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(23)]
        String WINNERS_state_
        {
            // The winner's state allows 23 characters, while PAYERS_state_ is limited to 2, so a
            // spelled-out state name fits here but not in the payer field.
            get;
            set;
        }
        /// <summary>
        /// Payer Email
        /// </summary>
        [ImportExportColumnName("Payer Email")]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(50)]
        String Payer_email_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners Country
        /// </summary>
        [ImportExportColumnName("Winners Country")]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(2)]
        String WINNERS_country_
        {
            // Both country fields, this one and PAYERS_country_, are limited to two characters.
            get;
            set;
        }
        /// <summary>
        /// Recipient Email
        /// </summary>
        [ImportExportColumnName("Recipient Email")]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(250)]
        String Recipient_email_
        {
            // There are three separate email properties: Recipient_email_ and WINNERS_email_ allow
            // 250 characters, while Payer_email_ allows only 50.
            get;
            set;
        }
        /// <summary>
        /// Winners Zip
        /// </summary>
        [ImportExportColumnName("Winners Zip")]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
        String WINNERS_ZIP_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners Street Address1
        /// </summary>
        [ImportExportColumnName("Winners Street Address1")]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String WINNERS_street_address1_
        {
            // The winner has three street properties: WINNERS_street_address_ and this one are
            // marked Required, and WINNERS_street_address2_ is not. All three allow 40 characters.
            get;
            set;
        }
        /// <summary>
        /// Type Of Wager
        /// </summary>
        [ImportExportColumnName("Type Of Wager")]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
        String Type_of_wager_
        {
            // This property is marked Required but has no MaxLength, unlike most of the required
            // strings in this interface.
            get;
            set;
        }
        /// <summary>
        /// Winners Street Address2
        /// </summary>
        [ImportExportColumnName("Winners Street Address2")]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
        String WINNERS_street_address2_
        {
            get;
            set;
        }
        /// <summary>
        /// Federal Income Tax Withheld
        /// </summary>
        [ImportExportColumnName("Federal Income Tax Withheld")]
		[DisplayOrder(9)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
        System.Nullable<decimal> Federal_income_tax_withheld_
        {
            // Although marked Required, this property's type is nullable decimal, so null is still
            // a value the type can hold. The Required mark is the only sign that a value is
            // expected.
            get;
            set;
        }
        /// <summary>
        /// Race
        /// </summary>
        [ImportExportColumnName("Race")]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(5)]
        String Race_
        {
            get;
            set;
        }
        /// <summary>
        /// Transaction
        /// </summary>
        [ImportExportColumnName("Transaction")]
		[DisplayOrder(11)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
        String Transaction_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners Tin
        /// </summary>
        [ImportExportColumnName("Winners Tin")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(11)]
        String Winners_TIN_
        {
            // The limit of 11 characters matches nine digits plus two separators.
            // PAYERS_Federal_TIN_ has the same limit but is not marked Required.
            get;
            set;
        }
        /// <summary>
        /// Cashier
        /// </summary>
        [ImportExportColumnName("Cashier")]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(5)]
        String Cashier_
        {
            get;
            set;
        }
        /// <summary>
        /// Window
        /// </summary>
        [ImportExportColumnName("Window")]
		[DisplayOrder(14)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(5)]
        String Window_
        {
            get;
            set;
        }
        /// <summary>
        /// Second Id
        /// </summary>
        [ImportExportColumnName("Second Id")]
		[DisplayOrder(15)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String Second_ID_
        {
            get;
            set;
        }
        /// <summary>
        /// First Id
        /// </summary>
        [ImportExportColumnName("First Id")]
		[DisplayOrder(16)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String First_ID_
        {
            get;
            set;
        }
        /// <summary>
        /// Winnings Identical Wagers
        /// </summary>
        [ImportExportColumnName("Winnings Identical Wagers")]
		[DisplayOrder(17)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
        System.Nullable<decimal> Winnings_identical_wagers_
        {
            // Of the amount fields, only this one, Federal_income_tax_withheld_ and
            // Reportable_winnings_ are marked Required. The state and local amounts are optional.
            get;
            set;
        }
        /// <summary>
        /// State Winnings
        /// </summary>
        [ImportExportColumnName("State Winnings")]
		[DisplayOrder(18)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> State_winnings_
        {
            get;
            set;
        }
        /// <summary>
        /// Local Winnings
        /// </summary>
        [ImportExportColumnName("Local Winnings")]
		[DisplayOrder(19)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Local_winnings_
        {
            get;
            set;
        }
        /// <summary>
        /// Name Of Locality
        /// </summary>
        [ImportExportColumnName("Name Of Locality")]
		[DisplayOrder(20)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(13)]
        String Name_of_Locality_
        {
            get;
            set;
        }
        /// <summary>
        /// State Income Tax Withheld
        /// </summary>
        [ImportExportColumnName("State Income Tax Withheld")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> State_income_tax_withheld_
        {
            get;
            set;
        }
        /// <summary>
        /// Local Income Tax Withheld
        /// </summary>
        [ImportExportColumnName("Local Income Tax Withheld")]
		[DisplayOrder(22)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Local_income_tax_withheld_
        {
            get;
            set;
        }
        /// <summary>
        /// Reportable Winnings
        /// </summary>
        [ImportExportColumnName("Reportable Winnings")]
		[DisplayOrder(23)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
        System.Nullable<decimal> Reportable_winnings_
        {
            // This is a nullable decimal, so an amount of 0 and a missing amount (null) are
            // different values.
            get;
            set;
        }
        /// <summary>
        /// Date Won
        /// </summary>
        [ImportExportColumnName("Date Won")]
		[DisplayOrder(24)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
        System.Nullable<DateTime> Date_won_
        {
            // Using a nullable DateTime keeps "not entered" (null) apart from any real date,
            // including DateTime.MinValue.
            get;
            set;
        }
        /// <summary>
        /// Payers Federal Tin
        /// </summary>
        [ImportExportColumnName("Payers Federal Tin")]
		[DisplayOrder(25)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(11)]
        String PAYERS_Federal_TIN_
        {
            // This field has the same 11-character limit as Winners_TIN_ but no Required mark.
            get;
            set;
        }
        /// <summary>
        /// Payers Telephone Number
        /// </summary>
        [ImportExportColumnName("Payers Telephone Number")]
		[DisplayOrder(26)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String PAYERS_Telephone_number_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners Street Address
        /// </summary>
        [ImportExportColumnName("Winners Street Address")]
		[DisplayOrder(27)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String WINNERS_street_address_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers Name1
        /// </summary>
        [ImportExportColumnName("Payers Name1")]
		[DisplayOrder(28)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String PAYERS_name1_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers City
        /// </summary>
        [ImportExportColumnName("Payers City")]
		[DisplayOrder(29)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String PAYERS_city_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers State
        /// </summary>
        [ImportExportColumnName("Payers State")]
		[DisplayOrder(30)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(2)]
        String PAYERS_state_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers Country
        /// </summary>
        [ImportExportColumnName("Payers Country")]
		[DisplayOrder(31)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(2)]
        String PAYERS_country_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers Postal Code
        /// </summary>
        [ImportExportColumnName("Payers Postal Code")]
		[DisplayOrder(32)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
        String PAYERS_postal_code_
        {
            // The payer's postal code is Required and limited to 15 characters, the same limit as
            // WINNERS_ZIP_.
            get;
            set;
        }
        /// <summary>
        /// State
        /// </summary>
        [ImportExportColumnName("State")]
		[DisplayOrder(33)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        String State_
        {
            // State_ has no MaxLength, unlike both WINNERS_state_ and PAYERS_state_.
            get;
            set;
        }
        /// <summary>
        /// State Identification No
        /// </summary>
        [ImportExportColumnName("State Identification No")]
		[DisplayOrder(34)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String State_identification_no_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers Street Address1
        /// </summary>
        [ImportExportColumnName("Payers Street Address1")]
		[DisplayOrder(35)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
        String PAYERS_street_address1_
        {
            get;
            set;
        }
        /// <summary>
        /// Payers Street Address2
        /// </summary>
        [ImportExportColumnName("Payers Street Address2")]
		[DisplayOrder(36)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
        String PAYERS_street_address2_
        {
            get;
            set;
        }
        /// <summary>Payers City State Country Zip
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip")]
		[DisplayOrder(37)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(70)]
        String PAYERS_city_state_country_zip_
        {
           // This property has a getter only, so nothing that holds an IW_2G can assign it; the
           // implementer has to produce the value. The settable payer city, state, country and
           // postal code allow 40+2+2+15=59 characters together, which leaves 11 for separators
           // within the 70-character limit.
           get;
        }
        /// <summary>Winners City State Zip
        /// </summary>
        [ImportExportColumnName("Winners City State Zip")]
		[DisplayOrder(38)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(70)]
        String WINNERS_City_State_Zip_
        {
           // Like the payer composite, this is get-only, marked Required and limited to 70
           // characters, and its value comes entirely from the implementer.
           get;
        }
        /// <summary>
        /// Payers Email
        /// </summary>
        [ImportExportColumnName("Payers Email")]
		[DisplayOrder(39)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(250)]
        String PAYERS_email_
        {
            // This 250-character email is a separate property from Payer_email_, which is limited
            // to 50 characters. A value longer than 50 characters fits only here.
            get;
            set;
        }
        /// <summary>
        /// Winners Email
        /// </summary>
        [ImportExportColumnName("Winners Email")]
		[DisplayOrder(40)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(250)]
        String WINNERS_email_
        {
            get;
            set;
        }
        /// <summary>
        /// Winners Phone
        /// </summary>
        [ImportExportColumnName("Winners Phone")]
		[DisplayOrder(41)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(14)]
        String WINNERS_phone_
        {
            // This property has the highest DisplayOrder in the interface, 41.
            get;
            set;
        }
    }
}
