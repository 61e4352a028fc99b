/*
 * Defines one 2022 W-3C record as an interface, plus three enums that supply its choice fields.
 * Every property carries attributes giving an import/export column name, a display position, a
 * print position of 0 and empty example text. Some string properties also carry Required or
 * MaxLength limits. The money amounts are nullable decimals arranged as Prev and Corr pairs, and
 * each pair takes two consecutive display positions. Each enum member carries its own example
 * text, and each enum ends with a None member labelled Blank.
 */
using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// N is the first member, so it has the value 0. That makes N the default of this type, not
    /// None, and an unset field of this enum type reads as N. Blank has to be assigned as None
    /// explicitly.
    /// </summary>
    public enum eW_3CKind_of_Employer_
    {
        [ImportExportExampleData("N - Normal 501(c) 3rd Party Sick Pay Filer")] N,
        [ImportExportExampleData("E - Election made by the Corporation")] E,
        /// <summary>
        /// None is last, so its numeric value depends on how many members come before it. Adding a
        /// member ahead of it changes that number.
        /// </summary>
        [ImportExportExampleData("Blank")] None
    }
    /// <summary>
    /// As with the employer enum, the first member (_941) is value 0 and is the default, not None.
    /// </summary>
    public enum eW_3CKind_of_Payer_
    {
        /// <summary>
        /// An identifier cannot start with a digit, so the 941 choice is spelled _941. Its example
        /// text still begins with 941.
        /// </summary>
        [ImportExportExampleData("941 - Form 941/941 SS/941 PR / 944 / 943 / 945 / CT-1 / Federal 111 and other series forms with wages, tips, and other compensation.")] _941,
        [ImportExportExampleData("CT - Form CT-1 X Adjusted Employer's Quarterly Report or Form CT-1 AV Adjusted Employer's Annual Reconciliation.")] CT,
        [ImportExportExampleData("M - Military")] M,
        [ImportExportExampleData("F - Federal Government")] F,
        [ImportExportExampleData("Blank")] None
    }
    /// <summary>
    /// ElectronicFilling is the first member, so it is this enum's default value of 0. An untouched
    /// field therefore does not read as Blank.
    /// </summary>
    public enum eW_3CIRS_Choice_
    {
        [ImportExportExampleData("Electronic filing")] ElectronicFilling,
        [ImportExportExampleData("Information returns")] InfromationReturns,
        [ImportExportExampleData("Duplicate Forms W-2")] DuplicateForms,
        [ImportExportExampleData("Replacement choice")] ReplacementChoice,
        [ImportExportExampleData("Blank")] None
    }

    /// <summary>
    /// The DisplayOrder(27) on the interface is separate from the per-property DisplayOrder values
    /// below. FormYear and FormType bind this interface to 2022 and "W-3C".
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("W-3C")]
    [ImportExportTitle("W-3C")]
    [DisplayOrder(27)]
    public interface IW_3C :IId
    {
        /// <summary>
        /// This is a method, not a property, so it carries none of the column attributes. The
        /// implementing class decides what the returned list holds.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// Tax_year_ is text, not a number. It is Required but has no MaxLength. Tax_year_ and
        /// Payer_phone_ both use DisplayOrder 0, and the values 1, 2 and 3 are each shared by two
        /// properties too, so these numbers do not give every property a distinct position.
        /// </summary>
        [ImportExportColumnName("Tax Year")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        string Tax_year_ { get; set; }

        /// <summary>
        /// The payer phone allows 14 characters, one fewer than the 15 allowed for
        /// Employers_telephone_number_.
        /// </summary>
        [ImportExportColumnName("Payer Phone")]
        [DisplayOrder(0)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(14)]
        string Payer_phone_ { get; set; }
        
        /// <summary>
        /// The corrected flag is held as free text of up to 8 characters rather than as a bool.
        /// </summary>
        [ImportExportColumnName("Form Corrected")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(8)]
        string Form_corrected_ { get; set; }
        
        /// <summary>
        /// All three email properties (recipient, payer and employer) share the 250-character
        /// limit.
        /// </summary>
        [ImportExportColumnName("Recipients Email")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string RECIPIENTS_email_ { get; set; }

        /// <summary>
        /// The employer name is Required, with a 57-character limit.
        /// </summary>
        [ImportExportColumnName("Employers Name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(57)]
        string Employers_Name_ { get; set; }

        [ImportExportColumnName("Payers Email")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string PAYERS_email_ { get; set; }

        /// <summary>
        /// Only the first address line is Required; Employers_address_2_ below has the same
        /// 40-character limit but no Required.
        /// </summary>
        [ImportExportColumnName("Employers Address 1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string Employers_address_1_ { get; set; }
        
        [ImportExportColumnName("Recipients Phone")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(14)]
        string RECIPIENTS_phone_ { get; set; }

        [ImportExportColumnName("Employers Address 2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string Employers_address_2_ { get; set; }

        /// <summary>
        /// The city is Required, at up to 22 characters.
        /// </summary>
        [ImportExportColumnName("Employers City")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(22)]
        string Employers_city_ { get; set; }

        /// <summary>
        /// The state is not Required. Its 15-character limit leaves room for more than a two-letter
        /// code.
        /// </summary>
        [ImportExportColumnName("Employers State")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(15)]
        string Employers_state_ { get; set; }

        /// <summary>
        /// The country code is limited to two characters.
        /// </summary>
        [ImportExportColumnName("Employers Country Code")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(2)]
        string Employers_country_code_ { get; set; }

        /// <summary>
        /// The ZIP is Required and allows 15 characters, so longer postal formats fit as well as
        /// five-digit ones.
        /// </summary>
        [ImportExportColumnName("Employers Zip Code")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string Employers_ZIP_code_ { get; set; }

        /// <summary>
        /// The count is stored as text capped at 5 characters. For example, "12345" fits but
        /// "100000" would exceed MaxLength.
        /// </summary>
        [ImportExportColumnName("Number Forms W2c")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(5)]
        string Number_Forms_W2c_ { get; set; }

        /// <summary>
        /// Both establishment numbers allow 20 characters, so a value moved between this and
        /// Incorrect_establishment_number_ fits either one.
        /// </summary>
        [ImportExportColumnName("Establishment Number")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Establishment_number_ { get; set; }

        /// <summary>
        /// The state ID and Employers_incorrect_StID_ share the same 20-character limit.
        /// </summary>
        [ImportExportColumnName("Employers State Id")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Employers_state_ID_ { get; set; }

        /// <summary>
        /// This allows 10 characters, the same as Employers_Federal_EIN_. An EIN written with one
        /// hyphen, such as 12-3456789, uses exactly 10.
        /// </summary>
        [ImportExportColumnName("Employers Originally Fedein")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(10)]
        string Employers_originally_FedEIN_ { get; set; }
        
        [ImportExportColumnName("Incorrect Establishment Number")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Incorrect_establishment_number_ { get; set; }

        [ImportExportColumnName("Employers Incorrect Stid")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(20)]
        string Employers_incorrect_StID_ { get; set; }

        /// <summary>
        /// This starts the Prev/Corr amount pairs, which run through DisplayOrder 46. Null means no
        /// amount was entered, which is separate from 0. For example, Prev 1000.00 with Corr
        /// 1250.50 stores both values exactly, because decimal keeps cents without binary rounding.
        /// </summary>
        [ImportExportColumnName("Wages Tips Other Prev")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Wages_tips_other_prev_ { get; set; }
        
        [ImportExportColumnName("Wages Tips Other Corr")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Wages_tips_other_corr_ { get; set; }
        
        /// <summary>
        /// Federal tax withheld follows the same pattern, with the earlier value at 17 and the
        /// corrected value at 18.
        /// </summary>
        [ImportExportColumnName("Federal Tax Withheld Prev")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Federal_tax_withheld_prev_ { get; set; }
        
        [ImportExportColumnName("Federal Tax Withheld Corr")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Federal_tax_withheld_corr_ { get; set; }
        
        /// <summary>
        /// Each social security pair keeps wages and withheld tax as separate nullable amounts, so
        /// one can be left null while the other is corrected.
        /// </summary>
        [ImportExportColumnName("Social Security Wages Prev")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Social_security_wages_prev_ { get; set; }
        
        [ImportExportColumnName("Social Security Wages Corr")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Social_security_wages_corr_ { get; set; }
        
        [ImportExportColumnName("Social Security Withheld Prev")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Social_security_withheld_prev_ { get; set; }
        
        [ImportExportColumnName("Social Security Withheld Corr")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Social_security_withheld_corr_ { get; set; }
        
        /// <summary>
        /// The Medicare pairs use display positions 23 through 26, continuing directly from the
        /// social security withheld pair.
        /// </summary>
        [ImportExportColumnName("Medicare Wages Tips Prev")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Medicare_wages_tips_prev_ { get; set; }
        
        [ImportExportColumnName("Medicare Wages Tips Corr")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Medicare_wages_tips_corr_ { get; set; }
        
        [ImportExportColumnName("Medicare Tax Withheld Prev")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Medicare_tax_withheld_prev_ { get; set; }
        /// <summary>
        /// This is the Corr half of the Medicare tax pair, at DisplayOrder 26, directly after its
        /// Prev value at 25.
        /// </summary>
        [ImportExportColumnName("Medicare Tax Withheld Corr")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        decimal? Medicare_tax_withheld_corr_ { get; set; }
        
        [ImportExportColumnName("Social Security Tips Prev")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Social_security_tips_prev_ { get; set; }
        
        [ImportExportColumnName("Social Security Tips Corr")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Social_security_tips_corr_ { get; set; }
        
        /// <summary>
        /// The allocated tips pair uses 29 and 30, after the social security tips pair at 27 and
        /// 28.
        /// </summary>
        [ImportExportColumnName("Allocated Tips Prev")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Allocated_tips_prev_ { get; set; }
        
        [ImportExportColumnName("Allocated Tips Corr")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Allocated_tips_corr_ { get; set; }
        
        [ImportExportColumnName("Dependent Care Benefits Prev")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Dependent_care_benefits_prev_ { get; set; }
        
        [ImportExportColumnName("Dependent Care Benefits Corr")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        decimal? Dependent_care_benefits_corr_ { get; set; }
        
        [ImportExportColumnName("Deferred Compensation Prev")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Deferred_compensation_prev_ { get; set; }
        
        [ImportExportColumnName("Deferred Compensation Corr")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Deferred_compensation_corr_ { get; set; }
        
        /// <summary>
        /// The nonqualified 457 pair sits between deferred compensation (33 and 34) and income tax
        /// withheld (37 and 38).
        /// </summary>
        [ImportExportColumnName("Nonqualified 457 Prev")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Nonqualified_457_prev_ { get; set; }
        
        [ImportExportColumnName("Nonqualified 457 Corr")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Nonqualified_457_corr_ { get; set; }
        
        [ImportExportColumnName("Income Tax Withheld Prev")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Income_tax_withheld_prev_ { get; set; }
        
        [ImportExportColumnName("Income Tax Withheld Corr")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Income_tax_withheld_corr_ { get; set; }
        
        /// <summary>
        /// The state and local pairs, at 39 through 46, close the money section. Like the others,
        /// they have no Required or range attribute, so negative or empty amounts are not excluded
        /// here.
        /// </summary>
        [ImportExportColumnName("State Wages Tips Prev")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? State_wages_tips_prev_ { get; set; }
        
        [ImportExportColumnName("State Wages Tips Corr")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? State_wages_tips_corr_ { get; set; }
        
        [ImportExportColumnName("State Income Tax Prev")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? State_income_tax_prev_ { get; set; }
        
        [ImportExportColumnName("State Income Tax Corr")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? State_income_tax_corr_ { get; set; }
        
        [ImportExportColumnName("Local Wages Tips Prev")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Local_wages_tips_prev_ { get; set; }
        
        [ImportExportColumnName("Local Wages Tips Corr")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]
        decimal? Local_wages_tips_corr_ { get; set; }
        
        [ImportExportColumnName("Local Income Tax Prev")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        decimal? Local_income_tax_prev_ { get; set; }
        
        [ImportExportColumnName("Local Income Tax Corr")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        decimal? Local_income_tax_corr_ { get; set; }
        
        /// <summary>
        /// The two explanation lines have no MaxLength, unlike most other strings here, so no
        /// length limit is declared for them.
        /// </summary>
        [ImportExportColumnName("Explain Decreases 1")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        string Explain_decreases_1_ { get; set; }
        
        [ImportExportColumnName("Explain Decreases 2")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        string Explain_decreases_2_ { get; set; }
        
        /// <summary>
        /// Nullable, so "not filed yet" can be stored as null instead of a placeholder date.
        /// </summary>
        [ImportExportColumnName("Date Return Filed")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        DateTime? Date_return_filed_ { get; set; }
        
        /// <summary>
        /// The contact person allows up to 27 characters; the telephone and fax numbers that follow
        /// each allow 15.
        /// </summary>
        [ImportExportColumnName("Employers Contact Person")]
        [DisplayOrder(50)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        [MaxLength(27)]
        string Employers_contact_person_ { get; set; }
        
        [ImportExportColumnName("Employers Telephone Number")]
        [DisplayOrder(51)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        [MaxLength(15)]
        string Employers_telephone_number_ { get; set; }
        
        [ImportExportColumnName("Employers Fax Number")]
        [DisplayOrder(52)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        [MaxLength(15)]
        string Employers_fax_number_ { get; set; }
        
        [ImportExportColumnName("Employers Email Address")]
        [DisplayOrder(53)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        [MaxLength(250)]
        string Employers_email_address_ { get; set; }
        
        /// <summary>
        /// This field is typed by eW_3CIRS_Choice_, whose default is ElectronicFilling.
        /// </summary>
        [ImportExportColumnName("Irs Choice")]
        [DisplayOrder(54)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        eW_3CIRS_Choice_ IRS_Choice_ { get; set; }
        
        /// <summary>
        /// A nullable bool gives three states: true, false, or null when nothing was chosen.
        /// </summary>
        [ImportExportColumnName("Thirdparty Sick Pay")]
        [DisplayOrder(55)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        bool? ThirdParty_sick_pay_ { get; set; }
        
        /// <summary>
        /// This field is typed by eW_3CKind_of_Payer_, whose default is _941 rather than None.
        /// </summary>
        [ImportExportColumnName("Kind Of Payer")]
        [DisplayOrder(56)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        eW_3CKind_of_Payer_ Kind_of_Payer_ { get; set; }
        
        /// <summary>
        /// This field is typed by eW_3CKind_of_Employer_, whose default is N rather than None.
        /// </summary>
        [ImportExportColumnName("Kind Of Employer")]
        [DisplayOrder(57)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        eW_3CKind_of_Employer_ Kind_of_Employer_ { get; set; }
        
        /// <summary>
        /// This property is get-only through the interface, so callers cannot assign it; the
        /// implementing class must produce a value. That value is Required and limited to 60
        /// characters.
        /// </summary>
        [ImportExportColumnName("Employers City State Zip")]
        [DisplayOrder(58)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        [Required]
        [MaxLength(60)]
        string Employers_City_State_Zip_ { get; }

        /// <summary>
        /// The federal EIN is Required, is the last display position (59), and has the same
        /// 10-character limit as Employers_originally_FedEIN_.
        /// </summary>
        [ImportExportColumnName("Employers Federal Ein")]
        [DisplayOrder(59)]
        [PrintOrder(0)]
        [ImportExportExampleData("")]        
        [Required]
        [MaxLength(10)]
        string Employers_Federal_EIN_ { get; set; }
    }
}
