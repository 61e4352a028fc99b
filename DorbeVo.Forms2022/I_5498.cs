/*
 * Declares the data shape of a 2022 form of type 5498 as an interface whose attributes carry its
 * metadata. Each property names its import/export column heading and a display position, and
 * strings also say whether they are marked Required and their maximum length. The properties hold
 * checkbox flags, money amounts, one date, one year and the trustee and participant identity,
 * address and contact text. Nullable value types let an unset field stay null instead of reading
 * as false or zero. The two combined city/state/country/zip properties are getter-only, so an
 * implementing type must supply them.
 */
using System;
using System.Collections.Generic;
using static DorbeVo.NamespaceHelper;

namespace DorbeVo.Forms2022
{
  /// <summary>
  /// DisplayOrder(24) places this form type among the others; the 5498-ESA interface uses 25, so
  /// the two sit next to each other.
  /// </summary>
  [DataInterface]
  [FormYear(2022)]
  [FormType("5498")]
  [Attributes.ImportExportTitle("5498")]
  [DisplayOrder(24)]
  public interface I_5498 : DorbeVo.IId
  {
    /// <summary>
    /// This is the only method on the interface and carries none of the column, display or length
    /// attributes that the properties below carry, so code reading those attributes finds nothing
    /// on it.
    /// </summary>
    List<string> StateFilingList();

    /// <summary>
    /// Nullable flag: null means the box was never set, which is distinct from an explicit false.
    /// DisplayOrder runs from 0 here to 45 without gaps, while PrintOrder is 0 on every property,
    /// so only DisplayOrder tells the properties apart.
    /// </summary>
    [Attributes.ImportExportColumnName("Void")]
    [DisplayOrder(0)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    bool? VOID_ { get; set; }


    [Attributes.ImportExportColumnName("Corrected")]
    [DisplayOrder(1)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    bool? CORRECTED_ { get; set; }


    /// <summary>
    /// Unlike the other scalar fields, this enum is not nullable, so it can never be reported as
    /// missing. A fresh implementing instance holds the enum's default, which is the member defined
    /// as zero, if any.
    /// </summary>
    [Attributes.ImportExportColumnName("Type Of Account")]
    [DisplayOrder(2)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    e_5498Type_of_account_ Type_of_account_ { get; set; }


    [Attributes.ImportExportColumnName("Rmd For 2019")]
    [DisplayOrder(3)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    bool? RMD_for_2019_ { get; set; }


    /// <summary>
    /// Money amounts use nullable decimal, which gives exact base-10 values for currency and lets a
    /// blank column stay null instead of becoming 0.
    /// </summary>
    [Attributes.ImportExportColumnName("Ira Contributions")]
    [DisplayOrder(4)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? IRA_contributions_ { get; set; }


    [Attributes.ImportExportColumnName("Rollover Contributions")]
    [DisplayOrder(5)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Rollover_contributions_ { get; set; }


    [Attributes.ImportExportColumnName("Fmv Of Account")]
    [DisplayOrder(6)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? FMV_of_account_ { get; set; }


    [Attributes.ImportExportColumnName("Life Insurance Cost")]
    [DisplayOrder(7)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Life_insurance_cost_ { get; set; }


    [Attributes.ImportExportColumnName("Roth Ira Conversion Amt")]
    [DisplayOrder(8)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Roth_IRA_conversion_amt_ { get; set; }


    [Attributes.ImportExportColumnName("Recharacterized Contrib")]
    [DisplayOrder(9)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Recharacterized_contrib_ { get; set; }


    [Attributes.ImportExportColumnName("Sep Contributions")]
    [DisplayOrder(10)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? SEP_contributions_ { get; set; }


    [Attributes.ImportExportColumnName("Simple Contributions")]
    [DisplayOrder(11)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? SIMPLE_contributions_ { get; set; }


    [Attributes.ImportExportColumnName("Rmd Amount")]
    [DisplayOrder(12)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? RMD_amount_ { get; set; }


    [Attributes.ImportExportColumnName("Roth Ira Contributions")]
    [DisplayOrder(13)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Roth_IRA_contributions_ { get; set; }


    /// <summary>
    /// This is the only date field on the form; it is nullable so an absent date is null rather
    /// than DateTime.MinValue.
    /// </summary>
    [Attributes.ImportExportColumnName("Rmd Date")]
    [DisplayOrder(14)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    DateTime? RMD_date_ { get; set; }


    [Attributes.ImportExportColumnName("Late Contrib")]
    [DisplayOrder(15)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Late_contrib_ { get; set; }


    [Attributes.ImportExportColumnName("Repayments")]
    [DisplayOrder(16)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Repayments_ { get; set; }


    [Attributes.ImportExportColumnName("Fmv Specified Assets")]
    [DisplayOrder(17)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? FMV_specified_assets_ { get; set; }


    /// <summary>
    /// This is kept as a plain nullable int rather than a DateTime, so only a year number is held.
    /// </summary>
    [Attributes.ImportExportColumnName("Late Contrib Year")]
    [DisplayOrder(18)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    int? Late_Contrib_Year_ { get; set; }


    /// <summary>
    /// This free-text code is marked Required but declares no MaxLength, so no length cap is
    /// attached. The same holds for Repayment_Code_ and specified_asset_codes_ below.
    /// </summary>
    [Attributes.ImportExportColumnName("Late Contrib Code")]
    [DisplayOrder(19)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    string Late_Contrib_Code_ { get; set; }


    [Attributes.ImportExportColumnName("Repayment Code")]
    [DisplayOrder(20)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    string Repayment_Code_ { get; set; }


    [Attributes.ImportExportColumnName("Specified Asset Codes")]
    [DisplayOrder(21)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    string specified_asset_codes_ { get; set; }


    /// <summary>
    /// Most trustee identity and address strings are marked Required and capped by MaxLength, for
    /// example 40 characters for name and city and 2 for state.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Name1")]
    [DisplayOrder(22)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string TRUSTEES_name1_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees City")]
    [DisplayOrder(23)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string TRUSTEES_city_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees State")]
    [DisplayOrder(24)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(2)]
    string TRUSTEES_state_ { get; set; }


    /// <summary>
    /// Country carries a 2-character limit but, unlike the neighbouring trustee fields, is not
    /// marked Required.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Country")]
    [DisplayOrder(25)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(2)]
    string TRUSTEES_country_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Postal Code")]
    [DisplayOrder(26)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(15)]
    string TRUSTEES_postal_code_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Telephone Number")]
    [DisplayOrder(27)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(15)]
    string TRUSTEES_telephone_number_ { get; set; }


    /// <summary>
    /// Both TINs in this interface are capped at 11 characters and are not marked Required, whereas
    /// the 5498-ESA interface marks its TINs Required.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Tin")]
    [DisplayOrder(28)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(11)]
    string TRUSTEES_TIN_ { get; set; }


    [Attributes.ImportExportColumnName("Participants Tin")]
    [DisplayOrder(29)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(11)]
    string PARTICIPANTS_TIN_ { get; set; }


    /// <summary>
    /// Participant name1, city, state and ZIP are marked Required; name2 and both address lines are
    /// not, though they keep a 40-character cap.
    /// </summary>
    [Attributes.ImportExportColumnName("Participants Name1")]
    [DisplayOrder(30)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string PARTICIPANTS_name1_ { get; set; }


    [Attributes.ImportExportColumnName("Participants Name2")]
    [DisplayOrder(31)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(40)]
    string PARTICIPANTS_name2_ { get; set; }


    [Attributes.ImportExportColumnName("Participants Address1")]
    [DisplayOrder(32)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(40)]
    string PARTICIPANTS_address1_ { get; set; }


    [Attributes.ImportExportColumnName("Participants Address2")]
    [DisplayOrder(33)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(40)]
    string PARTICIPANTS_address2_ { get; set; }


    [Attributes.ImportExportColumnName("Participants City")]
    [DisplayOrder(34)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string PARTICIPANTS_city_ { get; set; }


    /// <summary>
    /// Participant state allows up to 23 characters, against 2 for the trustee state above.
    /// </summary>
    [Attributes.ImportExportColumnName("Participants State")]
    [DisplayOrder(35)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(23)]
    string PARTICIPANTS_state_ { get; set; }


    [Attributes.ImportExportColumnName("Participants Country")]
    [DisplayOrder(36)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(2)]
    string PARTICIPANTS_country_ { get; set; }


    /// <summary>
    /// ZIP is limited to 10 characters, which is room for 5 digits, a hyphen and 4 more. The
    /// trustee postal code allows 15.
    /// </summary>
    [Attributes.ImportExportColumnName("Participants Zip")]
    [DisplayOrder(37)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(10)]
    string PARTICIPANTS_ZIP_ { get; set; }


    [Attributes.ImportExportColumnName("Account Number")]
    [DisplayOrder(38)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(20)]
    string Account_number_ { get; set; }


    /// <summary>
    /// Email columns allow up to 250 characters and are not marked Required.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Email")]
    [DisplayOrder(39)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(250)]
    string TRUSTEES_email_ { get; set; }


    [Attributes.ImportExportColumnName("Participants Email")]
    [DisplayOrder(40)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(250)]
    string PARTICIPANTS_email_ { get; set; }


    /// <summary>
    /// Participant phone allows 14 characters, one fewer than the trustee telephone number's 15.
    /// </summary>
    [Attributes.ImportExportColumnName("Participants Phone")]
    [DisplayOrder(41)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(14)]
    string PARTICIPANTS_phone_ { get; set; }


    /// <summary>
    /// This property declares only a getter, so code holding the interface cannot assign it, and
    /// the implementing type must produce the value. It still carries Required and MaxLength(60)
    /// like the settable fields.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees City State Country Zip")]
    [DisplayOrder(42)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(60)]
    string TRUSTEES_city_state_country_zip_ { get; }


    /// <summary>
    /// This is the getter-only counterpart for the participant, likewise supplied by the
    /// implementing type rather than set from outside.
    /// </summary>
    [Attributes.ImportExportColumnName("Participants City State Country Zip")]
    [DisplayOrder(43)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(60)]
    string PARTICIPANTS_city_state_country_zip_ { get; }


    [Attributes.ImportExportColumnName("Trustees Street Address2")]
    [DisplayOrder(44)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(70)]
    string TRUSTEES_street_address2_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Street Address1")]
    [DisplayOrder(45)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string TRUSTEES_street_address1_ { get; set; }


  }


}
