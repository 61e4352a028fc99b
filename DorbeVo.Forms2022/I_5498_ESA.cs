/*
 * Declares the 2022 form of type 5498-ESA with the same attribute-annotated interface pattern.
 * Each property names its import/export column and a display position from 0 through 27, and
 * strings also carry Required and MaxLength markers. It holds two nullable flags, two nullable
 * money amounts, an account number and the trustee and beneficiary identity, address and contact
 * text. The two combined city/state/country/zip properties are getter-only, so an implementing
 * type supplies them, and StateFilingList is the only method.
 */
using System;
using System.Collections.Generic;
using static DorbeVo.NamespaceHelper;

namespace DorbeVo.Forms2022
{
  /// <summary>
  /// DisplayOrder(25) follows the 24 used by the 5498 interface, keeping the two forms adjacent.
  /// </summary>
  [DataInterface]
  [FormYear(2022)]
  [FormType("5498-ESA")]
  [Attributes.ImportExportTitle("5498-ESA")]
  [DisplayOrder(25)]
  public interface I_5498_ESA : DorbeVo.IId
  {

    /// <summary>
    /// As in the 5498 interface, this returns a list of strings and has no attributes attached.
    /// </summary>
    List<string> StateFilingList();


    /// <summary>
    /// Nullable flags: null stands for never set, which is distinct from false. PrintOrder is 0 on
    /// every property here as well.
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
    /// This shares its column heading and 20-character limit with the 5498 interface but sits at
    /// display position 2 instead of 38.
    /// </summary>
    [Attributes.ImportExportColumnName("Account Number")]
    [DisplayOrder(2)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(20)]
    string Account_number_ { get; set; }


    /// <summary>
    /// Amounts are nullable decimals, so an empty column stays null rather than 0 and currency
    /// keeps exact base-10 values.
    /// </summary>
    [Attributes.ImportExportColumnName("Coverdell Esa Contributions")]
    [DisplayOrder(3)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Coverdell_ESA_contributions_ { get; set; }


    [Attributes.ImportExportColumnName("Rollover Contributions")]
    [DisplayOrder(4)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    decimal? Rollover_contributions_ { get; set; }


    /// <summary>
    /// Unlike in the 5498 interface, both TINs here are marked Required, each capped at 11
    /// characters.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Tin")]
    [DisplayOrder(5)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(11)]
    string TRUSTEES_TIN_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Tin")]
    [DisplayOrder(6)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(11)]
    string BENEFICIARYS_TIN_ { get; set; }


    /// <summary>
    /// Beneficiary name1, address, city, state and ZIP are marked Required, while name2 and country
    /// are not. State allows 23 characters and ZIP allows 15.
    /// </summary>
    [Attributes.ImportExportColumnName("Beneficiarys Name1")]
    [DisplayOrder(7)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string BENEFICIARYS_Name1_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Name2")]
    [DisplayOrder(8)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(40)]
    string BENEFICIARYS_Name2_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Address")]
    [DisplayOrder(9)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string BENEFICIARYS_address_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys City")]
    [DisplayOrder(10)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string BENEFICIARYS_city_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys State")]
    [DisplayOrder(11)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(23)]
    string BENEFICIARYS_state_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Country")]
    [DisplayOrder(12)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(2)]
    string BENEFICIARYS_country_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Zip")]
    [DisplayOrder(13)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(15)]
    string BENEFICIARYS_ZIP_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Name1")]
    [DisplayOrder(14)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string TRUSTEES_name1_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Name2")]
    [DisplayOrder(15)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(40)]
    string TRUSTEES_name2_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Address1")]
    [DisplayOrder(16)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string TRUSTEES_address1_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Address2")]
    [DisplayOrder(17)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(40)]
    string TRUSTEES_address2_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees City")]
    [DisplayOrder(18)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(40)]
    string TRUSTEES_city_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees State")]
    [DisplayOrder(19)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(23)]
    string TRUSTEES_state_ { get; set; }


    /// <summary>
    /// The country code is marked Required with a 2-character limit, which the trustee country in
    /// the 5498 interface is not.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Country Code")]
    [DisplayOrder(20)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(2)]
    string TRUSTEES_country_code_ { get; set; }


    [Attributes.ImportExportColumnName("Trustees Zip Code")]
    [DisplayOrder(21)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(15)]
    string TRUSTEES_ZIP_code_ { get; set; }


    /// <summary>
    /// Trustee telephone allows 15 characters, one more than the beneficiary phone's 14.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Telephone Number")]
    [DisplayOrder(22)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(15)]
    string TRUSTEES_telephone_number_ { get; set; }


    /// <summary>
    /// This is getter-only, so it cannot be assigned through this interface and the implementing
    /// type produces it. It still carries Required and a 60-character limit.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees City State Country Zip")]
    [DisplayOrder(23)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(60)]
    string TRUSTEES_city_state_country_zip_ { get; }


    /// <summary>
    /// This is the beneficiary counterpart, also getter-only and supplied by the implementing type.
    /// </summary>
    [Attributes.ImportExportColumnName("Beneficiarys City State Country Zip")]
    [DisplayOrder(24)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.Required()]
    [Attributes.MaxLength(60)]
    string BENEFICIARYS_city_state_country_zip_ { get; }


    /// <summary>
    /// Email columns allow up to 250 characters and are not marked Required.
    /// </summary>
    [Attributes.ImportExportColumnName("Trustees Email")]
    [DisplayOrder(25)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(250)]
    string TRUSTEES_email_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Email")]
    [DisplayOrder(26)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(250)]
    string BENEFICIARYS_email_ { get; set; }


    [Attributes.ImportExportColumnName("Beneficiarys Phone")]
    [DisplayOrder(27)]
    [Attributes.PrintOrder(0)]
    [Attributes.ImportExportExampleData("")]
    [Attributes.MaxLength(14)]
    string BENEFICIARYS_phone_ { get; set; }


  }


}
