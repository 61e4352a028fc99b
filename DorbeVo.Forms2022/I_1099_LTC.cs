/*
 * Declares the fields of one 2022 1099-LTC record as an interface that extends IId and holds no
 * logic of its own. Each property carries attributes: an import/export column title, a
 * DisplayOrder position, a PrintOrder, example data, and on most strings a MaxLength cap and a
 * Required flag. Every PrintOrder here is 0 and every example string is empty, so DisplayOrder is
 * the only attribute that separates the fields' positions. Three get-only location properties take
 * their values from the implementing type. StateFilingList is the one method an implementer must
 * write.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;


namespace DorbeVo.Forms2022
{
    /// <summary>
    /// These type-level attributes mark the contract with year 2022, form type and import/export
    /// title "1099-LTC", and DisplayOrder 16. The 1099-MISC interface in this namespace uses 0 at
    /// the same level.
    /// </summary>
    [FormYear(2022)]
    [FormType("1099-LTC")]
    [ImportExportTitle("1099-LTC")]
    [DisplayOrder(16)]
    [DataInterface()]
    public interface I_1099_LTC: IId
    {
        /// <summary>
        /// StateFilingList is the only method in the contract, and every implementer must return a
        /// List&lt;string&gt; from it. It carries none of the column or order attributes, so it has
        /// no display position.
        /// </summary>
        List<string> StateFilingList();
        /// <summary>
        /// Account_number_ and calendar_year_ both carry DisplayOrder 0. The remaining properties
        /// run from 1 to 41 with no gaps or repeats.
        /// </summary>
        [ImportExportColumnName("Account Number"), DisplayOrder(0)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(20)]
        String Account_number_ { get; set; }

        /// <summary>
        /// The two-character cap means this field cannot hold a four-digit year.
        /// </summary>
        [ImportExportColumnName("Calendar Year"), DisplayOrder(0)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(2)]
        String calendar_year_ { get; set; }

        /// <summary>
        /// The Boolean?, Decimal? and DateTime? fields carry no Required or MaxLength, so nothing
        /// on them marks a null value as missing.
        /// </summary>
        [ImportExportColumnName("Qualified Contract"), DisplayOrder(1)]
        [PrintOrder(0), ImportExportExampleData("")]
        Boolean? Qualified_contract_ { get; set; }

        [ImportExportColumnName("Longterm Care Benefits"), DisplayOrder(2)]
        [PrintOrder(0), ImportExportExampleData("")]
        Decimal? Longterm_care_benefits_ { get; set; }

        [ImportExportColumnName("Chronically Ill"), DisplayOrder(3)]
        [PrintOrder(0), ImportExportExampleData("")]
        Boolean? Chronically_ill_ { get; set; }

        [ImportExportColumnName("Terminally Ill"), DisplayOrder(4)]
        [PrintOrder(0), ImportExportExampleData("")]
        Boolean? Terminally_ill_ { get; set; }

        /// <summary>
        /// The insured, payer and policyholder TINs all share an 11-character cap, but only
        /// PAYERS_TIN_ is marked Required.
        /// </summary>
        [ImportExportColumnName("Insureds Tin"), DisplayOrder(5)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(11)]
        String INSUREDS_TIN_ { get; set; }

        [ImportExportColumnName("Date Certified"), DisplayOrder(6)]

        [PrintOrder(0), ImportExportExampleData("")]
        DateTime? Date_certified_ { get; set; }

        /// <summary>
        /// VOID_ and CORRECTED_ are independent nullable flags, and nothing in the contract stops
        /// both being true at once.
        /// </summary>
        [ImportExportColumnName("Void"), DisplayOrder(7)]
        [PrintOrder(0), ImportExportExampleData("")]
        Boolean? VOID_ { get; set; }
        [ImportExportColumnName("Corrected"), DisplayOrder(8)]
        [PrintOrder(0), ImportExportExampleData("")]
        Boolean? CORRECTED_ { get; set; }

        /// <summary>
        /// Every payer field from here through DisplayOrder 18 is Required. The payer's state and
        /// country code are each capped at 2 characters.
        /// </summary>
        [ImportExportColumnName("Payers Address2"), DisplayOrder(9)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String PAYERS_address2_ { get; set; }

        [ImportExportColumnName("Payers City"), DisplayOrder(10)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String PAYERS_city_ { get; set; }

        [ImportExportColumnName("Payers State"), DisplayOrder(11)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        String PAYERS_state_ { get; set; }

        [ImportExportColumnName("Payers Country Code"), DisplayOrder(12)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        String PAYERS_country_code_ { get; set; }

        [ImportExportColumnName("Payers Postal Code"), DisplayOrder(13)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        String PAYERS_postal_code_ { get; set; }

        [ImportExportColumnName("Payers Telephone No"), DisplayOrder(14)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        String PAYERS_telephone_no_ { get; set; }

        [ImportExportColumnName("Payers Tin"), DisplayOrder(15)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(11)]
        String PAYERS_TIN_ { get; set; }

        [ImportExportColumnName("Payers Name1"), DisplayOrder(16)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String PAYERS_Name1_ { get; set; }

        [ImportExportColumnName("Payers Name2"), DisplayOrder(17)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String PAYERS_Name2_ { get; set; }

        [ImportExportColumnName("Payers Address1"), DisplayOrder(18)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String PAYERS_address1_ { get; set; }

        [ImportExportColumnName("Accelerated Death Benefits"), DisplayOrder(19)]
        [PrintOrder(0), ImportExportExampleData("")]
        Decimal? Accelerated_death_benefits_ { get; set; }

        /// <summary>
        /// Type_Payments_ is the only property whose type is not String, Boolean?, Decimal? or
        /// DateTime?, and it is declared without ?.
        /// </summary>
        [ImportExportColumnName("Type Payments"), DisplayOrder(20)]
        [PrintOrder(0), ImportExportExampleData("")]
        e_1099_LTCType_Payments_ Type_Payments_ { get; set; }

        [ImportExportColumnName("Insureds Street Address"), DisplayOrder(21)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String INSUREDS_Street_address_ { get; set; }

        [ImportExportColumnName("Insureds Name"), DisplayOrder(22)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String INSUREDS_name_ { get; set; }

        /// <summary>
        /// The insured and policyholder state fields allow 23 characters, while PAYERS_state_
        /// allows only 2. A value longer than 2 that is accepted here would therefore exceed the
        /// payer cap if copied across.
        /// </summary>
        [ImportExportColumnName("Insureds State"), DisplayOrder(23)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(23)]
        String INSUREDS_state_ { get; set; }

        [ImportExportColumnName("Insureds Country"), DisplayOrder(24)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        String INSUREDS_country_ { get; set; }

        /// <summary>
        /// The insured postal code is capped at 10 characters, below the 15 allowed for the payer
        /// and policyholder postal codes.
        /// </summary>
        [ImportExportColumnName("Insureds Postal Code"), DisplayOrder(25)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(10)]
        String INSUREDS_postal_code_ { get; set; }

        [ImportExportColumnName("Insureds City"), DisplayOrder(26)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String INSUREDS_city_ { get; set; }

        /// <summary>
        /// Payer email, policyholder email and policyholder phone are not Required. Both email
        /// fields allow 250 characters.
        /// </summary>
        [ImportExportColumnName("Payers Email"), DisplayOrder(27)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(250)]
        String PAYERS_email_ { get; set; }

        /// <summary>
        /// The policyholder name, address, city, state, country and postal fields are Required.
        /// POLICYHOLDERS_TIN_, which sits between the two name fields in DisplayOrder, is not.
        /// </summary>
        [ImportExportColumnName("Policyholders Name1"), DisplayOrder(28)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String POLICYHOLDERS_name1_ { get; set; }

        [ImportExportColumnName("Policyholders Tin"), DisplayOrder(29)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(11)]
        String POLICYHOLDERS_TIN_ { get; set; }

        [ImportExportColumnName("Policyholders Name2"), DisplayOrder(30)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String POLICYHOLDERS_name2_ { get; set; }

        [ImportExportColumnName("Policyholders Address1"), DisplayOrder(31)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String POLICYHOLDERS_address1_ { get; set; }

        [ImportExportColumnName("Policyholders Address2"), DisplayOrder(32)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String POLICYHOLDERS_address2_ { get; set; }

        [ImportExportColumnName("Policyholders City"), DisplayOrder(33)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        String POLICYHOLDERS_city_ { get; set; }

        [ImportExportColumnName("Policyholders State"), DisplayOrder(34)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(23)]
        String POLICYHOLDERS_state_ { get; set; }

        [ImportExportColumnName("Policyholders Country"), DisplayOrder(35)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(2)]
        String POLICYHOLDERS_country_ { get; set; }

        [ImportExportColumnName("Policyholders Postal Code"), DisplayOrder(36)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        String POLICYHOLDERS_postal_code_ { get; set; }

        [ImportExportColumnName("Policyholders Email"), DisplayOrder(37)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(250)]
        String POLICYHOLDERS_email_ { get; set; }

        [ImportExportColumnName("Policyholders Phone"), DisplayOrder(38)]
        [PrintOrder(0), ImportExportExampleData("")]
        [MaxLength(15)]
        String POLICYHOLDERS_phone_ { get; set; }
        
        /// <summary>
        /// The three location properties at DisplayOrder 39 to 41 are get-only, so code that writes
        /// through this interface cannot assign them and the implementing type must supply each
        /// value. Each one is Required and capped at 60 characters.
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip"), DisplayOrder(39)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        String PAYERS_city_state_country_zip_ { get; }

        [ImportExportColumnName("Policyholders City State Country Zip"), DisplayOrder(40)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        String POLICYHOLDERS_city_state_country_zip_ { get; }

        [ImportExportColumnName("Insured City State Country Zip"), DisplayOrder(41)]
        [PrintOrder(0), ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        String INSURED_city_state_country_zip_ { get; }

    }
}
