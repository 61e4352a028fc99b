/*
 * Declares what a tax-year 2022 Form 1099-SA record must expose. It has one method that returns
 * the conditions for state filing, and a set of properties. Each property carries attributes
 * giving its import/export column name, its display and print position, and example data. Text
 * fields also carry a maximum length and, for most of them, a Required marker. Every property has
 * PrintOrder(0) and empty example data, so DisplayOrder is the only attribute that orders them.
 * Two combined address lines have no setter, so an implementation must supply their values itself.
 */
using System;
using System.Collections.Generic;

using FormInterfaces;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The attributes below bind the interface to form year 2022, form type 1099-SA, the
    /// import/export title "1099-SA" and DisplayOrder 23.
    /// </summary>
    [DataInterface()] // This is used by the export/import methods

    [FormYear(2022)]
    [FormType("1099-SA")]
    [ImportExportTitle("1099-SA")]
    [DisplayOrder(23)]

    public interface I_1099_SA : FormInterfaces.IId
    {
        // These functions give a summary of the condition for state filing.
        // You will need to overwrite them. 
        List<string> StateFilingList();
        /// <summary>
        /// VOID_ and calendar_year_ both carry DisplayOrder 0; each later property takes the next
        /// number, ending with TRUSTEES_TIN_ at 30. A nullable bool keeps "not given" (null) apart
        /// from false.
        /// </summary>
        [ImportExportColumnName("Void"), DisplayOrder(0), PrintOrder(0), ImportExportExampleData("")]
        bool? VOID_
        {
            get;
            set;
        }

        /// <summary>
        /// MaxLength(2) allows a two-character year such as "22" and rejects "2022".
        /// </summary>
        [ImportExportColumnName("Calendar Year"), DisplayOrder(0), PrintOrder(0), ImportExportExampleData(""), MaxLength(2)]
        string calendar_year_
        {
            get;
            set;
        }
        [ImportExportColumnName("Corrected"), DisplayOrder(1), PrintOrder(0), ImportExportExampleData("")]
        bool? CORRECTED_
        {
            get;
            set;
        }
        /// <summary>
        /// Required without MaxLength: only the presence of a distribution code is constrained
        /// here, not its length.
        /// </summary>
        [ImportExportColumnName("Distribution Code"), DisplayOrder(2), PrintOrder(0), ImportExportExampleData(""), Required]
        string Distribution_code_
        {
            get;
            set;
        }
        /// <summary>
        /// Amounts are nullable decimals, so a box left blank stays null instead of becoming 0.
        /// </summary>
        [ImportExportColumnName("Earnings On Excess Cont"), DisplayOrder(3), PrintOrder(0), ImportExportExampleData("")]
        decimal? Earnings_on_excess_cont_
        {
            get;
            set;
        }
        [ImportExportColumnName("Fmv Date Of Death"), DisplayOrder(4), PrintOrder(0), ImportExportExampleData("")]
        decimal? FMV_date_of_death_
        {
            get;
            set;
        }
        /// <summary>
        /// The account type is a non-nullable enum, so it always holds a value, defaulting to the
        /// enum's zero value, and it carries no Required marker.
        /// </summary>
        [ImportExportColumnName("Type Of Account"), DisplayOrder(5), PrintOrder(0), ImportExportExampleData("")]
        e_1099_SAType_of_account_ Type_of_account_
        {
            get;
            set;
        }
        [ ImportExportColumnName("Trustees Name1"), DisplayOrder(6), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string TRUSTEES_Name1_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Trustees Name2"), DisplayOrder(7), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string TRUSTEES_Name2_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Trustees Address 1"), DisplayOrder(8), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string TRUSTEES_address_1_
        {
            get;
            set;
        }
        [ ImportExportColumnName("Trustees Address 2"), DisplayOrder(9), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string TRUSTEES_address_2_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Trustees City"), DisplayOrder(10), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string TRUSTEES_city_
        {
            get;
            set;
        }

        /// <summary>
        /// The trustee's state and country code are each two characters and both Required.
        /// </summary>
        [ ImportExportColumnName("Trustees State"), DisplayOrder(11), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(2)]
        string TRUSTEES_state_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Trustees Country Code"), DisplayOrder(12), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(2)]
        string TRUSTEES_country_code_
        {
            get;
            set;
        }


        /// <summary>
        /// Zip codes allow 15 characters, for both trustee and recipient.
        /// </summary>
        [ ImportExportColumnName("Trustees Zip Code"), DisplayOrder(13), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(15)]
        string TRUSTEES_ZIP_code_
        {
            get;
            set;
        }

        /// <summary>
        /// Eleven characters fit a nine-digit TIN written with hyphens: 12-3456789 is 10 characters
        /// and 123-45-6789 is 11.
        /// </summary>
        [ ImportExportColumnName("Recipients Tin"), DisplayOrder(14), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(11)]
        string RECIPIENTS_TIN_
        {
            get;
            set;
        }
        [ ImportExportColumnName("Recipients Name1"), DisplayOrder(15), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string RECIPIENTS_Name1_
        {
            get;
            set;
        }
        [ ImportExportColumnName("Recipients City"), DisplayOrder(16), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string RECIPIENTS_city_
        {
            get;
            set;
        }

        /// <summary>
        /// Unlike TRUSTEES_state_ with its limit of 2, the recipient's state allows up to 23
        /// characters.
        /// </summary>
        [ ImportExportColumnName("Recipients State"), DisplayOrder(17), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(23)]
        string RECIPIENTS_state_
        {
            get;
            set;
        }

        /// <summary>
        /// The recipient's country is optional, while the trustee's country code is Required.
        /// </summary>
        [ ImportExportColumnName("Recipients Country"), DisplayOrder(18), PrintOrder(0), ImportExportExampleData(""), MaxLength(2)]
        string RECIPIENTS_country_
        {
            get;
            set;
        }


        [ ImportExportColumnName("Recipients Zip"), DisplayOrder(19), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(15)]
        string RECIPIENTS_ZIP_
        {
            get;
            set;
        }
        [ ImportExportColumnName("Trustees Telephone Number"), DisplayOrder(20), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(15)]
        string TRUSTEES_telephone_number_
        {
            get;
            set;
        }
        /// <summary>
        /// Gross distribution is the only Required amount; the earnings and fair market value
        /// amounts may stay null.
        /// </summary>
        [ ImportExportColumnName("Gross Distribution"), DisplayOrder(21), PrintOrder(0), ImportExportExampleData(""), Required]
        decimal? Gross_distribution_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Recipients Name2"), DisplayOrder(22), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string RECIPIENTS_Name2_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Recipients Address"), DisplayOrder(23), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string RECIPIENTS_address_
        {
            get;
            set;
        }

        [ ImportExportColumnName("Account Number"), DisplayOrder(24), PrintOrder(0), ImportExportExampleData(""), MaxLength(20)]
        string Account_number_
        {
            get;
            set;
        }

        /// <summary>
        /// No setter: the implementation produces this combined line itself and import cannot
        /// assign it, yet it is still Required and limited to 60 characters.
        /// </summary>
        [ImportExportColumnName("Trustees City State Country Zip"), DisplayOrder(25), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(60)]
        string TRUSTEES_city_state_country_zip_
        {

            get;

        }
        /// <summary>
        /// Same rule as the trustee's combined line: get-only, Required, at most 60 characters.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip"), DisplayOrder(26), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(60)]
        string RECIPIENTS_city_state_country_zip_
        {

            get;

        }
        /// <summary>
        /// Both email fields are optional and allow 250 characters.
        /// </summary>
        [ImportExportColumnName("Trustees Email"), DisplayOrder(27), PrintOrder(0), ImportExportExampleData(""), MaxLength(250)]
        string TRUSTEES_email_ { get; set; }

        [ImportExportColumnName("Recipients Email"), DisplayOrder(28), PrintOrder(0), ImportExportExampleData(""), MaxLength(250)]
        string RECIPIENTS_email_ { get; set; }

        /// <summary>
        /// The recipient's phone is optional with 14 characters, while the trustee's telephone
        /// number is Required with 15.
        /// </summary>
        [ImportExportColumnName("Recipients Phone"), DisplayOrder(29), PrintOrder(0), ImportExportExampleData(""), MaxLength(14)]
        string RECIPIENTS_phone_ { get; set; }

        /// <summary>
        /// The trustee TIN comes last in DisplayOrder (30), even though it is Required like the
        /// recipient's TIN at 14.
        /// </summary>
        [ ImportExportColumnName("Trustees Tin"), DisplayOrder(30), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(11)]
        string TRUSTEES_TIN_
        {
            get;
            set;
        }

    }
}
