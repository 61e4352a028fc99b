/*
 * Declares the Form 1094-B record as an interface that extends IId, so an implementing class must
 * supply every property plus StateFilingList. Each property carries attribute metadata: an
 * import/export column name, display and print order, and, on most string properties, Required and
 * MaxLength flags. The interface holds no logic; behaviour comes from the implementing class and
 * from whatever code reads these attributes.
 */
namespace DorbeVo.Forms2022
{
    using System;
    using System.Collections.Generic;
    /// <summary>
    /// Interface for 2022 Form 1094 B
    /// </summary>

    [@DataInterface]
    [FormYear(2022)]
    [FormType("1094-B")]
    [ImportExportTitle("1094-B")]
    [DisplayOrder(30)]


    public interface I_1094_B : IId
        {
        /// <summary>
        /// Returns a List&lt;string&gt;; the interface puts no rule on its contents, count or
        /// nullness, so callers get whatever the implementing class builds.
        /// </summary>
        List<string> StateFilingList();
        /// <summary>
        /// Filers_name1_ and Filer_Payer_ both declare DisplayOrder(0), so that value alone does
        /// not decide which of the two comes first.
        /// </summary>
        [ImportExportColumnName("Filers Name1")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(75)]
        string Filers_name1_ { get; set; }
        /// <summary>
        /// Marked Required but has no MaxLength, so the declared metadata puts no length cap on
        /// this value, unlike the name above it.
        /// </summary>
        [ImportExportColumnName("Filer Payer")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        string Filer_Payer_ { get; set; }
        [ImportExportColumnName("Employer Identification Number")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(10)]
        string Employer_identification_number_ { get; set; }

        [ImportExportColumnName("Contact Name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(120)]
        string Contact_name_ { get; set; }
        [ImportExportColumnName("Telephone Number")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(30)]
        string telephone_number_ { get; set; }
        [ImportExportColumnName("Street Address1")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(35)]
        string Street_address1_ { get; set; }
        [ImportExportColumnName("City Town")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(22)]
        string City_town_ { get; set; }

        [ImportExportColumnName("Zipcode")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(16)]
        string Zipcode_ { get; set; }

        [ImportExportColumnName("Title")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(35)]
        string Title_ { get; set; }

        /// <summary>
        /// A nullable DateTime with no Required flag; null is how the interface expresses a date
        /// that is not set.
        /// </summary>
        [ImportExportColumnName("Date")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        DateTime? Date_ { get; set; }
        [ImportExportColumnName("Filers Name2")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(75)]
        string Filers_name2_ { get; set; }
        /// <summary>
        /// Street_address2_ is marked Required while Filers_name2_ just above is not, so changing
        /// either flag changes which of the pair the metadata demands.
        /// </summary>
        [ImportExportColumnName("Street Address2")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(35)]
        string Street_address2_ { get; set; }
        [ImportExportColumnName("State Province")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(17)]
        string State_province_ { get; set; }
        [ImportExportColumnName("Signature")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(50)]
        string Signature_ { get; set; }
        [ImportExportColumnName("Country Code")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(16)]
        string Country_code_ { get; set; }
        /// <summary>
        /// A count held as a string; MaxLength(5) allows at most five characters, so "12345" fits
        /// and "123456" does not.
        /// </summary>
        [ImportExportColumnName("Total Number Forms")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(5)]
        string Total_number_Forms_ { get; set; }
        /// <summary>
        /// Required and uncapped like Filer_Payer_, with DisplayOrder(15), the highest display
        /// value in this interface.
        /// </summary>
        [ImportExportColumnName("Select Filler Payer")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        string Select_Filler_Payer_ { get; set; }
    }
}
