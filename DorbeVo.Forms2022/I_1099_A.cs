/*
 * Describes one 2022 Form 1099-A record as properties tagged with column, display, print and
 * validation metadata, split into box values, lender fields and borrower fields. Unlike the 1098-T
 * interface, no member carries a payer or recipient key or a print column name, and every
 * example-data string is empty. Required and MaxLength from DataAnnotations are the only limits
 * expressed, and the two get-only combined address properties at the end get their values from the
 * implementation.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using DorbeVo.Forms2022;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// DisplayOrder(13) positions this form type as a whole, and IId adds the members every
    /// implementer must also provide.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1099-A")]
    [ImportExportTitle("1099-A")]
    [DisplayOrder(13)]
    public interface I_1099_A : IId
    {
        /// <summary>
        /// As a method, this carries no attributes and is skipped by DataAnnotations property
        /// validation.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// VOID_ and Calendar_year_ both use DisplayOrder(0), so DisplayOrder alone does not decide
        /// which comes first.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }

        /// <summary>
        /// MaxLength(2) accepts a two-character year such as "22", while "2022" fails. With no
        /// Required, null passes.
        /// </summary>
        [ImportExportColumnName("Calendar Year")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(2)]
        string Calendar_year_ { get; set; }

        /// <summary>
        /// Without Required, null, true and false all pass validation.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// DateTime? under Required means null fails and any date passes, since no range attribute
        /// is applied.
        /// </summary>
        [ImportExportColumnName("Date Closing")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        DateTime? Date_closing_ { get; set; }

        /// <summary>
        /// The account number is optional, and anything up to 20 characters passes.
        /// </summary>
        [ImportExportColumnName("Account Number")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Account_number_ { get; set; }

        /// <summary>
        /// A decimal? without Required, so null is allowed, and no attribute bounds its sign or
        /// size.
        /// </summary>
        [ImportExportColumnName("Gross Proceeds")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Gross_proceeds_ { get; set; }

        /// <summary>
        /// Required with MaxLength(118) means an empty description fails and so does one of 119
        /// characters.
        /// </summary>
        [ImportExportColumnName("Description Property")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(118)]
        string Description_property_ { get; set; }

        /// <summary>
        /// Optional flag: null passes, unlike the Required check boxes on the 1098-T.
        /// </summary>
        [ImportExportColumnName("Borrower Liable")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? borrower_liable_ { get; set; }

        [ImportExportColumnName("Balance Principal")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Balance_principal_ { get; set; }

        [ImportExportColumnName("Lenders Name1")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string LENDERS_Name1_ { get; set; }

        [ImportExportColumnName("Lenders Name2")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string LENDERS_Name2_ { get; set; }

        [ImportExportColumnName("Lenders Address1")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string LENDERS_address1_ { get; set; }

        /// <summary>
        /// Both lender address lines are Required, so an empty second line fails. The borrower has
        /// a single optional address field.
        /// </summary>
        [ImportExportColumnName("Lenders Address2")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string LENDERS_address2_ { get; set; }

        [ImportExportColumnName("Lenders City")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string LENDERS_city_ { get; set; }

        /// <summary>
        /// MaxLength(2) fits a two-letter code such as "CA", while "Calif" fails.
        /// </summary>
        [ImportExportColumnName("Lenders State")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string LENDERS_state_ { get; set; }

        /// <summary>
        /// MaxLength(2) admits only a two-character code such as "US".
        /// </summary>
        [ImportExportColumnName("Lenders Country Code")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string LENDERS_country_code_ { get; set; }

        [ImportExportColumnName("Lenders Zip Code")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string LENDERS_ZIP_code_ { get; set; }

        /// <summary>
        /// Required with MaxLength(15): an empty phone number fails, and so does one of 16
        /// characters.
        /// </summary>
        [ImportExportColumnName("Lenders Telephone Number")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string LENDERS_telephone_number_ { get; set; }

        /// <summary>
        /// MaxLength(11) fits XXX-XX-XXXX, which is 9 digits plus 2 hyphens, and Required rejects a
        /// blank value.
        /// </summary>
        [ImportExportColumnName("Lenders Tin")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(11)]
        string LENDERS_TIN_ { get; set; }

        /// <summary>
        /// Unlike the lender TIN, this one is optional, so null or empty passes.
        /// </summary>
        [ImportExportColumnName("Borrowers Tin")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(11)]
        string BORROWERS_TIN_ { get; set; }

        [ImportExportColumnName("Borrowers Name1")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string BORROWERS_Name1_ { get; set; }

        [ImportExportColumnName("Borrowers Name2")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string BORROWERS_Name2_ { get; set; }

        [ImportExportColumnName("Borrowers Address")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string BORROWERS_Address_ { get; set; }

        [ImportExportColumnName("Borrowers City")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string BORROWERS_city_ { get; set; }

        [ImportExportColumnName("Borrowers State")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(23)]
        string BORROWERS_state_ { get; set; }

        /// <summary>
        /// MaxLength(2) limits this to a two-character code.
        /// </summary>
        [ImportExportColumnName("Borrowers Country")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string BORROWERS_country_ { get; set; }

        [ImportExportColumnName("Borrowers Zip")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string BORROWERS_ZIP_ { get; set; }

        /// <summary>
        /// Both emails are optional and capped at 250 characters.
        /// </summary>
        [ImportExportColumnName("Lenders Email")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string LENDERS_email_ { get; set; }

        [ImportExportColumnName("Borrowers Email")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string BORROWERS_email_ { get; set; }

        /// <summary>
        /// A 10-digit number written as (555) 555-5555 is exactly 14 characters and fits, while a
        /// leading country code would push it over.
        /// </summary>
        [ImportExportColumnName("Borrowers Phone")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(14)]
        string BORROWERS_phone_ { get; set; }

        /// <summary>
        /// Get-only through the interface, so only the implementation supplies this value. Required
        /// and MaxLength(60) are checked against what it returns.
        /// </summary>
        [ImportExportColumnName("Lenders City State Country Zip")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string LENDERS_city_state_country_zip_ { get; }

        /// <summary>
        /// The same get-only rule applies to the borrower's combined address string.
        /// </summary>
        [ImportExportColumnName("Borrowers City State Country Zip")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string BORROWERS_city_state_country_zip_ { get; }
    }
}
