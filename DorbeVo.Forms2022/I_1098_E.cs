/*
 * Declares the shape of one 1098-E record for form year 2022: a set of nullable flags, text
 * fields, one amount and two read-only combined address lines, each tagged with a column title, a
 * display position and length or required markers. Anything that reads these attributes gets one
 * ordered, titled column per property, since display positions run 0 to 28 with no gaps or
 * repeats. Every property has print order 0 and an empty example value, so neither one sets the
 * properties apart.
 */
using System;
using System.Collections.Generic;


namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The type-level attributes give the whole record its year, form name and title. The interface
    /// inherits IId, so every implementer also has to satisfy that contract.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1098-E")]
    [ImportExportTitle("1098-E")]
    [DisplayOrder(12)]
    public interface I_1098_E : IId
    {

        /// <summary>
        /// This is a method, not a property, so it carries no column attributes. It gets no display
        /// position and never appears among the tagged fields.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// The flags are nullable bool, so a row can leave them unset, which is a third state apart
        /// from true and false.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? VOID_ { get; set; }

        [ImportExportColumnName("Corrected")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? CORRECTED_ { get; set; }

        /// <summary>
        /// The recipient state allows up to 23 characters, while the borrower state further down
        /// allows only 2. Changing either limit changes what an import accepts for that column.
        /// </summary>
        [ImportExportColumnName("Recipients State")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(23)]
        string RECIPIENTS_state_ { get; set; }

        [ImportExportColumnName("Recipients Name1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_Name1_ { get; set; }

        [ImportExportColumnName("Recipients Name2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string RECIPIENTS_Name2_ { get; set; }

        [ImportExportColumnName("Recipients Address 1")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_address_1_ { get; set; }

        [ImportExportColumnName("Recipients Address 2")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string RECIPIENTS_address_2_ { get; set; }

        [ImportExportColumnName("Recipients City")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string RECIPIENTS_city_ { get; set; }

        /// <summary>
        /// The recipient country code is required and limited to 2 characters. The borrower country
        /// further down has the same limit but is optional.
        /// </summary>
        [ImportExportColumnName("Recipients Country Code")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string RECIPIENTS_country_code_ { get; set; }

        [ImportExportColumnName("Recipients Zip Code")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string RECIPIENTS_ZIP_code_ { get; set; }

        [ImportExportColumnName("Recipients Telephone Number")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string RECIPIENTS_telephone_number_ { get; set; }

        /// <summary>
        /// Both tax identifier fields are required and limited to 11 characters, with no format
        /// rule declared here.
        /// </summary>
        [ImportExportColumnName("Recipients Tin")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }

        [ImportExportColumnName("Borrowers Tin")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(11)]
        string BORROWERS_TIN_ { get; set; }

        [ImportExportColumnName("Borrowers Name1")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string BORROWERS_Name1_ { get; set; }

        [ImportExportColumnName("Borrowers Name2")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string BORROWERS_Name2_ { get; set; }

        [ImportExportColumnName("Borrowers Address 1")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string BORROWERS_address_1_ { get; set; }

        [ImportExportColumnName("Borrowers Address 2")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string BORROWERS_address_2_ { get; set; }

        [ImportExportColumnName("Borrowers City")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string BORROWERS_city_ { get; set; }

        /// <summary>
        /// The amount is a nullable decimal, so the type alone allows a missing value. The Required
        /// marker is the only thing here that says it must be present.
        /// </summary>
        [ImportExportColumnName("Student Loan Interest")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        decimal? Student_loan_interest_ { get; set; }

        /// <summary>
        /// This sits at display position 19, after the interest amount, even though the other
        /// borrower address fields come before it. Any column order built from these positions
        /// places it there.
        /// </summary>
        [ImportExportColumnName("Borrowers State")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        string BORROWERS_state_ { get; set; }

        /// <summary>
        /// The borrower country is the only part of the borrower address that is neither required
        /// nor paired with a required sibling.
        /// </summary>
        [ImportExportColumnName("Borrowers Country")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(2)]
        string BORROWERS_country_ { get; set; }

        [ImportExportColumnName("Borrowers Zip")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string BORROWERS_ZIP_ { get; set; }

        /// <summary>
        /// This is a nullable checkbox-style flag, not an amount, despite sitting among the money
        /// and account fields.
        /// </summary>
        [ImportExportColumnName("Loan Origination Fees")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        bool? loan_origination_fees_ { get; set; }

        [ImportExportColumnName("Account Number")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Account_number_ { get; set; }

        /// <summary>
        /// This has a getter only, so an implementer must build the value itself rather than take
        /// it from input. It is still marked required with a 60-character limit.
        /// </summary>
        [ImportExportColumnName("Recipients City State Country Zip")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string RECIPIENTS_city_state_country_zip_ { get; }

        /// <summary>
        /// This is read-only like the recipient version, with the same required marker and
        /// 60-character limit.
        /// </summary>
        [ImportExportColumnName("Borrowers City State Country Zip")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string BORROWERS_city_state_country_zip_ { get; }

        /// <summary>
        /// The two email fields allow 250 characters each and are optional.
        /// </summary>
        [ImportExportColumnName("Recipients Email")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string RECIPIENTS_email_ { get; set; }

        [ImportExportColumnName("Borrowers Email")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string BORROWERS_email_ { get; set; }

        /// <summary>
        /// The borrower phone allows 14 characters, one fewer than the required 15-character
        /// recipient telephone, and it is optional.
        /// </summary>
        [ImportExportColumnName("Borrowers Phone")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(14)]
        string BORROWERS_phone_ { get; set; }


    }
}
