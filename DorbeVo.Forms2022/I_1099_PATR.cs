/*
 * Declares the data contract for one 2022 1099-PATR record, using the same attribute pattern as
 * I_1099_OID. Each property carries its import/export column name, its display and print position,
 * and its DataAnnotations limits. Amounts and credits are nullable decimals, flags are nullable
 * bools, and text fields are strings with MaxLength; most payer and recipient address parts are
 * also Required. The two combined city/state/country/zip lines are get-only, so implementers
 * supply them. StateFilingList is a plain method outside the column metadata.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The type-level attributes mark this as the 2022 1099-PATR contract at DisplayOrder 21, with
    /// the form code again doubling as its import/export title.
    /// </summary>
    [DataInterface()]
    [FormYear(2022)]
    [FormType(FormType:"1099-PATR")]
    [ImportExportTitle("1099-PATR")]
    [DisplayOrder(21)]
    public interface I_1099_PATR : IId
    {
        /// <summary>
        /// Because this is a method rather than a property, it has no column attributes; what the
        /// returned list holds is left to implementers.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// VOID_ and Payer_phone_ both sit at DisplayOrder 0, and PrintOrder is 0 for every member
        /// here.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Void")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? VOID_ { get; set; }

        /// <summary>
        /// Payer_phone_ (14 characters, optional) is distinct from PAYERS_telephone_number_ (15
        /// characters, Required); only the latter must be filled for validation to pass.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payer Phone")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(14)] 
        string Payer_phone_ {get;set;}

        [ImportExportColumnName(ColumnName:"Corrected")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// Member casing differs between forms, such as PAYERS_Name1_ here against PAYERS_name1_ in
        /// I_1099_OID, so code that matches members by name across forms must match each spelling
        /// exactly.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Name1")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_Name1_ {get;set;}

        /// <summary>
        /// Both payer address lines are Required, so an empty second line fails validation just as
        /// an empty first line does.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Address1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_address1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Address2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_address2_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers City")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string PAYERS_city_ {get;set;}

        /// <summary>
        /// State and country code are each capped at two characters, so "TX" passes and "TEX"
        /// fails.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers State")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(2)]
        string PAYERS_state_ {get;set;}

        /// <summary>
        /// Unlike in I_1099_OID, the payer and recipient country codes are both Required here.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Country Code")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(2)]
        string PAYERS_country_code_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Zip Code")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(15)]
        string PAYERS_ZIP_code_ {get;set;}

        [ImportExportColumnName(ColumnName:"Payers Telephone Number")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(15)]
        string PAYERS_telephone_number_ {get;set;}

        /// <summary>
        /// The payer TIN is Required and capped at 11 characters; its recipient counterpart is
        /// RECIPIENTS_, which is optional with the same 11-character cap rather than the 40 used
        /// for names.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Tin")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(11)]
        string PAYERS_TIN_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(11)]
        string RECIPIENTS_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Name1")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string RECIPIENTS_Name1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Name2")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(40)]
        string RECIPIENTS_Name2_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients City")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(40)]
        string RECIPIENTS_city_ {get;set;}

        /// <summary>
        /// The recipient state allows 23 characters, while PAYERS_state_ allows only 2.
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
        [Required()]
        [MaxLength(2)]
        string RECIPIENTS_country_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Zip")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(15)]
        string RECIPIENTS_ZIP_ {get;set;}

        /// <summary>
        /// The recipient address lines come after city, state, country and zip in DisplayOrder (18
        /// and 19) and are optional, unlike the payer's two lines.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients Address1")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(40)]
        string RECIPIENTS_Address1_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Address2")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(40)]
        string RECIPIENTS_Address2_ {get;set;}

        /// <summary>
        /// Each amount is a nullable decimal with no range or Required attribute, so null means not
        /// entered and negative values pass these annotations.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Fed Incometax Withheld")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Fed_incometax_withheld_ { get; set; }

        [ImportExportColumnName(ColumnName:"Patronage Dividends")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Patronage_dividends_ { get; set; }

        [ImportExportColumnName(ColumnName:"Nonpatronage Distributions")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Nonpatronage_distributions_ { get; set; }

        [ImportExportColumnName(ColumnName:"Retain Allocations")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? retain_allocations_ { get; set; }

        [ImportExportColumnName(ColumnName:"Redemption Nonqualified Notices")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Redemption_nonqualified_notices_ { get; set; }

        /// <summary>
        /// Account_number_ sits at DisplayOrder 25, between Redemption_nonqualified_notices_ and
        /// Work_credit_, so display order interleaves text and amount fields.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Account Number")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(20)]
        string Account_number_ {get;set;}

        [ImportExportColumnName(ColumnName:"Work Credit")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Work_credit_ { get; set; }

        /// <summary>
        /// The leading underscore lets a name that starts with a digit, as in the column "10A Other
        /// Credits", become a valid C# identifier; _2nd_TIN_not_ uses the same device.
        /// </summary>
        [ImportExportColumnName(ColumnName:"10A Other Credits")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? _10a_Other_credits_ { get; set; }

        [ImportExportColumnName(ColumnName:"Investment Credit")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Investment_credit_ { get; set; }

        [ImportExportColumnName(ColumnName:"2Nd Tin Not")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? _2nd_TIN_not_ { get; set; }

        [ImportExportColumnName(ColumnName:"Deduction")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? deduction_ { get; set; }

        [ImportExportColumnName(ColumnName:"Qualified Payments")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Qualified_payments_ { get; set; }

        [ImportExportColumnName(ColumnName:"Qualified Items")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? Qualified_items_ { get; set; }

        [ImportExportColumnName(ColumnName:"Sstb Items")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        decimal? SSTB_items_ { get; set; }

        /// <summary>
        /// Specified_Coop_ is a nullable bool, so an unanswered checkbox stays null rather than
        /// false.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Specified Coop")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        bool? Specified_Coop_ { get; set; }

        /// <summary>
        /// Payer and recipient emails are optional and allow 250 characters each.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers Email")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(250)]
        string PAYERS_email_ {get;set;}

        [ImportExportColumnName(ColumnName:"Recipients Email")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(250)]
        string RECIPIENTS_email_ {get;set;}

        /// <summary>
        /// The recipient phone is limited to 14 characters, the same as Payer_phone_.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients Phone")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [MaxLength(14)] 
        string RECIPIENTS_phone_ {get;set;}

        /// <summary>
        /// This property is get-only and Required, so implementers must return a non-blank string
        /// of at most 60 characters, and the interface offers no way to assign it.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Payers City State Country Zip")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(60)]
        string PAYERS_city_state_country_zip_ {get;}

        /// <summary>
        /// The recipient line has the same get-only, Required, 60-character contract as the payer
        /// line above.
        /// </summary>
        [ImportExportColumnName(ColumnName:"Recipients City State Country Zip")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData(ExampleData:"")]
        [Required()]
        [MaxLength(60)]
        string RECIPIENTS_city_state_country_zip_ {get;}
    }
}
