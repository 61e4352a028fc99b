/*
 * Declares the data shape of a 1099-G record: one method returning a list of strings, plus
 * nullable properties for the payer, the recipient, amounts, flags and two state entries. Each
 * property carries the same four attributes: a column name, a display order, a print order and
 * example data. Many string properties also add the DataAnnotations Required and MaxLength rules,
 * which a validator can check. The last two properties have only getters, so an implementing type
 * must produce their text itself instead of storing an assigned value.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{

    /// <summary>
    /// The attributes on the interface give its year, form type, import/export title and display
    /// position among forms. The properties are grouped in regions, and their DisplayOrder values
    /// run from 0 to 41.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1099-G")]
    [ImportExportTitle("1099-G")]
    [DisplayOrder(14)]
    public interface I_1099_G: IId
    {

        //this function should return a list of the names of the state variable of every 
        //state this form can be filed in.
        List<string> StateFilingList();

        #region fields defined in the form


        #region VOID
        /// <summary>
        /// As a nullable bool, this flag has three states: true, false, or null when no value has
        /// been given.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }
        #endregion

        #region Calendar Year
        /// <summary>
        /// MaxLength(2) allows at most two characters. For example, "22" passes the check, but a
        /// four-character value such as "2022" fails it.
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(2)]
        string Calendar_Year_ { get; set; }
        #endregion

        #region PAYERS city
        /// <summary>
        /// Under DataAnnotations, Required fails on null. By default it also fails on an empty or
        /// whitespace-only string, so a blank city does not pass validation.
        /// </summary>
        [ImportExportColumnName("Payers City")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string PAYERS_city_ { get; set; }
        #endregion

        #region PAYERS state
        /// <summary>
        /// The payer state allows only two characters. The recipient state further down allows 23.
        /// </summary>
        [ImportExportColumnName("Payers State")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string PAYERS_state_ { get; set; }
        #endregion

        #region PAYERS country code
        /// <summary>
        /// Like the recipient country, this field is Required and limited to two characters.
        /// </summary>
        [ImportExportColumnName("Payers Country Code")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string PAYERS_country_code_ { get; set; }
        #endregion

        #region PAYERS postal code
        /// <summary>
        /// The 15-character limit matches the recipient postal code.
        /// </summary>
        [ImportExportColumnName("Payers Postal Code")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string PAYERS_postal_code_ { get; set; }
        #endregion

        #region PAYERS tin
        /// <summary>
        /// This payer TIN is Required with at most 11 characters, which leaves room for separators
        /// in a nine-digit number.
        /// </summary>
        [ImportExportColumnName("Payers Tin")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(11)]
        string PAYERS_TIN_ { get; set; }
        #endregion

        #region RECIPIENTS tin
        /// <summary>
        /// The recipient TIN has the same 11-character limit as the payer TIN but no Required
        /// attribute, so null or blank values pass validation.
        /// </summary>
        [ImportExportColumnName("Recipients Tin")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]

        [MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }
        #endregion

        #region RECIPIENTS name 1
        /// <summary>
        /// This name field and the second name line are both Required, with a 40-character limit.
        /// </summary>
        [ImportExportColumnName("Recipients Name 1")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_name_1_ { get; set; }
        #endregion

        #region RECIPIENTS name 2
        /// <summary>
        /// Because this second name line is Required, a blank or whitespace-only value fails
        /// default validation just like a blank first line.
        /// </summary>
        [ImportExportColumnName("Recipients Name 2")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_name_2_ { get; set; }
        #endregion

        #region RECIPIENTS address 1
        /// <summary>
        /// The first recipient address line is Required with 40 characters. The second line appears
        /// later with DisplayOrder 28.
        /// </summary>
        [ImportExportColumnName("Recipients Address 1")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_address_1_ { get; set; }
        #endregion

        #region RECIPIENTS city
        /// <summary>
        /// The recipient city is Required and limited to 40 characters.
        /// </summary>
        [ImportExportColumnName("Recipients City")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_city_ { get; set; }
        #endregion

        #region RECIPIENTS state
        /// <summary>
        /// This state field allows 23 characters, while the payer state allows 2.
        /// </summary>
        [ImportExportColumnName("Recipients State")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(23)]
        string RECIPIENTS_state_ { get; set; }
        #endregion

        #region RECIPIENTS country
        /// <summary>
        /// The recipient country is limited to two characters and is Required.
        /// </summary>
        [ImportExportColumnName("Recipients Country")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string RECIPIENTS_country_ { get; set; }
        #endregion

        #region RECIPIENTS postal code
        /// <summary>
        /// The recipient postal code is Required and limited to 15 characters.
        /// </summary>
        [ImportExportColumnName("Recipients Postal Code")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string RECIPIENTS_postal_code_ { get; set; }
        #endregion

        #region Account number
        /// <summary>
        /// The account number is optional and limited to 20 characters.
        /// </summary>
        [ImportExportColumnName("Account Number")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Account_number_ { get; set; }
        #endregion

        #region Unemployment compensation
        /// <summary>
        /// Money amounts use nullable decimal, so null means no value was entered and stays
        /// separate from an entered zero.
        /// </summary>
        [ImportExportColumnName("Unemployment Compensation")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Unemployment_compensation_ { get; set; }
        #endregion

        #region BOX2 Amount Taxyear
        /// <summary>
        /// Unlike the money fields around it, this is a nullable int, so it holds only whole
        /// numbers.
        /// </summary>
        [ImportExportColumnName("Box2 Amount Taxyear")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        int? Box2_amount_taxyear_ { get; set; }
        #endregion

        #region Taxable grants
        /// <summary>
        /// This amount is a nullable decimal with no length or range attribute.
        /// </summary>
        [ImportExportColumnName("Taxable Grants")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Taxable_grants_ { get; set; }
        #endregion

        #region RTAA payments
        /// <summary>
        /// This amount is a nullable decimal with no range attribute.
        /// </summary>
        [ImportExportColumnName("Rtaa Payments")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? RTAA_payments_ { get; set; }
        #endregion

        #region CORRECTED
        /// <summary>
        /// This is a three-state flag like VOID_, where null means no value was given.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? CORRECTED_ { get; set; }
        #endregion

        #region Agriculture payments
        /// <summary>
        /// This amount is a nullable decimal and has no range attribute.
        /// </summary>
        [ImportExportColumnName("Agriculture Payments")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Agriculture_payments_ { get; set; }
        #endregion

        #region Market gain
        /// <summary>
        /// This amount is a nullable decimal and has no range attribute.
        /// </summary>
        [ImportExportColumnName("Market Gain")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Market_gain_ { get; set; }
        #endregion

        #region State a1
        /// <summary>
        /// This is the first of two parallel state blocks, A and B, each made of a state, an
        /// identification number and a tax-withheld amount. The state string here has no MaxLength.
        /// </summary>
        [ImportExportColumnName("State A1")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        string State_a1_ { get; set; }
        #endregion

        #region State identification A
        /// <summary>
        /// The identification field for state A is limited to 20 characters and is not Required.
        /// </summary>
        [ImportExportColumnName("State Identification A")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string State_identification_a_ { get; set; }
        #endregion

        #region State tax withheld A
        /// <summary>
        /// This withheld amount belongs with State_a1_ and State_identification_a_.
        /// </summary>
        [ImportExportColumnName("State Tax Withheld A")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? State_tax_withheld_a_ { get; set; }
        #endregion

        #region State b1
        /// <summary>
        /// This state B string has no MaxLength, the same as State_a1_.
        /// </summary>
        [ImportExportColumnName("State B1")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        string State_b1_ { get; set; }
        #endregion

        #region State identification B
        /// <summary>
        /// This field for state B is limited to 20 characters and is not Required, the same as its
        /// A counterpart.
        /// </summary>
        [ImportExportColumnName("State Identification B")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string State_identification_b_ { get; set; }
        #endregion

        #region State tax withheld B
        /// <summary>
        /// This withheld amount belongs with State_b1_ and State_identification_b_.
        /// </summary>
        [ImportExportColumnName("State Tax Withheld B")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? State_tax_withheld_b_ { get; set; }
        #endregion

        #region RECIPIENTS address 2
        /// <summary>
        /// The second recipient address line is Required, so an empty value fails default
        /// validation.
        /// </summary>
        [ImportExportColumnName("Recipients Address 2")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_address_2_ { get; set; }
        #endregion

        #region PAYERS telephone no
        /// <summary>
        /// The payer telephone number is Required and limited to 15 characters, the same limit as
        /// the recipient phone, which is optional.
        /// </summary>
        [ImportExportColumnName("Payers Telephone No")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string PAYERS_telephone_no_ { get; set; }
        #endregion

        #region PAYERS name1
        /// <summary>
        /// The payer name is Required and limited to 40 characters, like the recipient name lines.
        /// </summary>
        [ImportExportColumnName("Payers Name1")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string PAYERS_Name1_ { get; set; }
        #endregion

        #region PAYERS address1
        /// <summary>
        /// The first payer address line is Required with a 40-character limit.
        /// </summary>
        [ImportExportColumnName("Payers Address1")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string PAYERS_address1_ { get; set; }
        #endregion

        #region PAYERS address2
        /// <summary>
        /// The second payer address line is Required, so leaving it blank fails validation by
        /// default.
        /// </summary>
        [ImportExportColumnName("Payers Address2")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string PAYERS_address2_ { get; set; }
        #endregion

        #region StateLocal Tax RefundsCredits
        /// <summary>
        /// This amount is a nullable decimal without a range attribute.
        /// </summary>
        [ImportExportColumnName("Statelocal Tax Refundscredits")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? StateLocal_Tax_RefundsCredits_ { get; set; }
        #endregion

        #region Federal tax withheld
        /// <summary>
        /// This amount is a nullable decimal, so null and zero stay distinct.
        /// </summary>
        [ImportExportColumnName("Federal Tax Withheld")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Federal_tax_withheld_ { get; set; }
        #endregion

        #region trade or business income?
        /// <summary>
        /// This is a three-state flag, with null meaning no answer was given.
        /// </summary>
        [ImportExportColumnName("Trade Business Income")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? trade_business_income_ { get; set; }
        #endregion

        #region secondary TIN not.
        /// <summary>
        /// The leading underscore is needed because a C# identifier cannot start with a digit.
        /// </summary>
        [ImportExportColumnName("2Nd Tin Not")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? _2nd_TIN_not_ { get; set; }
        #endregion

        #region Payers Email
        /// <summary>
        /// The payer email has a 250-character limit and is not Required.
        /// </summary>
        [ImportExportColumnName("Payers Email")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string PAYERS_email_ { get; set; }
        #endregion

        #region Recipients Email
        /// <summary>
        /// The recipient email has a 250-character limit and is optional.
        /// </summary>
        [ImportExportColumnName("Recipients Email")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string RECIPIENTS_email_ { get; set; }
        #endregion

        #region Recipients phone
        /// <summary>
        /// The recipient phone is limited to 15 characters and is optional.
        /// </summary>
        [ImportExportColumnName("Recipients Phone")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(15)]
        string RECIPIENTS_phone_ { get; set; }
        #endregion

        #region PAYERS City State Country zip
        /// <summary>
        /// This property has only a getter, so an implementation must compute its value. Required
        /// and MaxLength(60) then check whatever combined text it returns.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string PAYERS_city_state_country_zip_ { get; }
        #endregion

        #region RECIPIENTS city state country zip
        /// <summary>
        /// This is the recipient version of the read-only combined line. The 60-character limit and
        /// Required apply to the text the implementing getter returns.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string RECIPIENTS_city_state_country_zip_ { get; }
        #endregion

        #endregion
    } //eof interface I_1099_G
} //eof namespace DorbeVo.Forms2022
