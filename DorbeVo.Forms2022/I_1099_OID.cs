/*
 * Declares the data contract for one 2022 1099-OID record. Each property pairs a value with
 * attributes that name its import/export column, give its display and print position, and set
 * validation limits through DataAnnotations. Strings carry MaxLength caps and, where marked,
 * Required. Amounts are nullable decimals and checkboxes are nullable bools, so an unset value
 * stays null instead of becoming zero or false. The two combined address lines are get-only, so an
 * implementing class must produce them, while StateFilingList is a plain method with no column
 * metadata.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The type-level attributes mark this as the 2022 1099-OID contract and place it at
    /// DisplayOrder 17; the form code doubles as its import/export title.
    /// </summary>
    [DataInterface()]
    [FormYear(2022)]
    [FormType(FormType:"1099-OID")]
    [ImportExportTitle("1099-OID")]
    [DisplayOrder(17)]
    public interface I_1099_OID : IId
    {
        /// <summary>
        /// Because this is a method rather than a property, it carries no column name, order or
        /// length attribute, and each implementer decides how the returned list of strings is
        /// built.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// VOID_, calendar_year_ and PAYERS_phone_ all share DisplayOrder 0, so these values alone
        /// don't fix their relative order; PrintOrder is 0 for every member in this interface.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Void")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? VOID_ { get; set; }

        /// <summary>
        /// MaxLength(2) admits at most two characters, so a value such as "22" passes while a
        /// four-character "2022" fails validation.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Calendar Year")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(2)]
        string calendar_year_ {get;set;}

        /// <summary>
        /// This is separate from PAYERS_telephone_number_. Both allow 15 characters, but only that
        /// one is Required, so this one may stay null and still validate.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Phone")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(15)] 
        string PAYERS_phone_ {get;set;}

        /// <summary>
        /// As a nullable bool, a null value means the box was never set, which callers can tell
        /// apart from an explicit false.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Corrected")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// By default, Required rejects null, empty or whitespace-only text, and MaxLength(40)
        /// rejects a 41-character name; both checks must pass together.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Name1")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_name1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers City")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_city_ {get;set;}

        /// <summary>
        /// The payer state is capped at two characters, so "NY" passes and "N.Y." (four characters)
        /// fails, whereas RECIPIENTS_state_ allows 23.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers State")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(2)]
        string PAYERS_state_ {get;set;}

        /// <summary>
        /// Unlike the payer city, state and postal code around it, the country is not Required, so
        /// a record without a country code still validates.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Country")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(2)]
        string PAYERS_country_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Postal Code")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(15)]
        string PAYERS_postal_code_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Telephone Number")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(15)]
        string PAYERS_telephone_number_ {get;set;}

        /// <summary>
        /// Both payer and recipient TINs are optional in this interface and limited to 11
        /// characters each.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Tin")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(11)]
        string PAYERS_TIN_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Tin")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(11)]
        string RECIPIENTS_TIN_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Name1")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string RECIPIENTS_name1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Name2")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(40)]
        string RECIPIENTS_name2_ {get;set;}

        /// <summary>
        /// Address2 has a lower DisplayOrder (12) than Address1 (13), so ordering by that attribute
        /// lists the second line first.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients Address2")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(40)] 
        string RECIPIENTS_address2_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Address1")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(40)] 
        string RECIPIENTS_address1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients City")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string RECIPIENTS_city_ {get;set;}

        /// <summary>
        /// The recipient state allows up to 23 characters, so unlike PAYERS_state_ it can hold more
        /// than a two-letter code.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients State")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(23)]
        string RECIPIENTS_state_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Country")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(2)]
        string RECIPIENTS_country_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Zip")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(15)]
        string RECIPIENTS_ZIP_ {get;set;}

        [ImportExportColumnName(ColumnName:"Account Number")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(20)]
        string Account_number_ {get;set;}

        /// <summary>
        /// Flag and checkbox fields are nullable bools, and none of them is Required.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Fatca Filiing Requirement")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? FATCA_filiing_requirement_ { get; set; }

        [ImportExportColumnName(ColumnName:"2Nd Tin Not")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? _2nd_TIN_not_ { get; set; }

        /// <summary>
        /// State_identification_b_ is declared and ordered (21) before State_identification_a_
        /// (22), so the B slot comes first by DisplayOrder.
        /// </summary>
        [ImportExportColumnName(ColumnName:"State Identification B")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(20)]
        string State_identification_b_ {get;set;}

        [ImportExportColumnName(ColumnName:"State Identification A")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(20)]
        string State_identification_a_ {get;set;}

        /// <summary>
        /// Amounts are nullable decimals with no range or Required attribute, so null marks an
        /// amount that was not entered and negative values are not rejected by these annotations.
        /// </summary>
        [ImportExportColumnName(ColumnName:"State Tax Withheld A")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? State_tax_withheld_a_ { get; set; }

        [ImportExportColumnName(ColumnName:"State Tax Withheld B")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? State_tax_withheld_b_ { get; set; }

        [ImportExportColumnName(ColumnName:"Issue Discount")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Issue_discount_ { get; set; }

        [ImportExportColumnName(ColumnName:"Periodic Interest")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? periodic_interest_ { get; set; }

        [ImportExportColumnName(ColumnName:"Fed Incometax Withheld")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Fed_incometax_withheld_ { get; set; }

        [ImportExportColumnName(ColumnName:"Early Withdrawal Penalty")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? early_withdrawal_penalty_ { get; set; }

        [ImportExportColumnName(ColumnName:"Acquisition Premium")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Acquisition_premium_ { get; set; }

        [ImportExportColumnName(ColumnName:"Market Discount")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Market_discount_ { get; set; }

        [ImportExportColumnName(ColumnName:"Discount Ustreasury Obligations")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Discount_USTreasury_obligations_ { get; set; }

        [ImportExportColumnName(ColumnName:"Investment Expenses")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Investment_expenses_ { get; set; }

        [ImportExportColumnName(ColumnName:"Bond Premium")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Bond_premium_ { get; set; }

        [ImportExportColumnName(ColumnName:"Tax Exempt Oid")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Tax_exempt_OID_ { get; set; }

        [ImportExportColumnName(ColumnName:"State A2")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(2)]
        string State_a2_ {get;set;}

        [ImportExportColumnName(ColumnName:"State B2")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(2)]
        string State_b2_ {get;set;}

        /// <summary>
        /// At 80 characters, Description is the widest text limit here apart from the 250-character
        /// email fields.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Description")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(80)]
        string Description_ {get;set;}

        /// <summary>
        /// This property is get-only with Required, so an implementer must return a non-blank value
        /// of at most 60 characters, and nothing can assign it through this interface.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers City State Country Zip")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(60)]
        string PAYERS_city_state_country_zip_ {get;}

        /// <summary>
        /// The recipient line follows the same get-only contract as the payer line above: non-blank
        /// and at most 60 characters.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients City State Country Zip")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(60)]
        string RECIPIENTS_city_state_country_zip_ {get;}

        /// <summary>
        /// Emails are optional and allow 250 characters.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Email")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(250)]
        string PAYERS_email_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Email")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(250)]
        string RECIPIENTS_email_ {get;set;}

        /// <summary>
        /// The recipient phone is capped at 14 characters, one fewer than the payer's 15-character
        /// phone fields.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients Phone")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(14)] 
        string RECIPIENTS_phone_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Street Address1")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_street_address1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Street Address2")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_street_address2_ {get;set;}
    }
}
