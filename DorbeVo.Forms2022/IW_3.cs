/*
 * Declares the data contract for a 2022 W-3 transmittal record, which classes elsewhere implement.
 * It has one method plus properties for totals, employer identity and contact details, state and
 * local figures, and a set of Boolean checkboxes. Most amounts are nullable decimals, and no
 * amount carries a Required mark. One composite property, Employers_City_State_Zip_, has a getter
 * only, so the implementer supplies its value. As in the other form contracts, attributes name
 * each import/export column and give display order, print order, example data, length limits and
 * Required marks, but nothing in the interface enforces them.
 */
using System;

namespace DorbeVo.Forms2022
{
	/// <summary>
	/// These attributes identify the interface as year 2022, form type and title "W-3", with
	/// display order 11. These values, not the interface name, are what attribute-based lookups
	/// see.
	/// </summary>
	[DataInterface]
	[FormYear(2022)]
	[FormType("W-3")]
	[ImportExportTitle("W-3")]
	[DisplayOrder(11)]
    public interface IW_3 : IId
    {
        /// <summary>
        /// This method, with the same signature as on IW_2G, has no column attributes, so its
        /// contents come from the implementer. The returned List is mutable.
        /// </summary>
        System.Collections.Generic.List<string> StateFilingList();
        /// <summary>
        /// Control Number
        /// </summary>
        [ImportExportColumnName("Control Number")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        String Control_number_
        {
            // Control_number_ has no MaxLength and shares DisplayOrder 0 with Payer_email_;
            // DisplayOrder 1 is shared the same way by Total_number_W2_ and Payer_phone_.
            get;
            set;
        }
        /// <summary>
        /// Payer Email
        /// </summary>
        [ImportExportColumnName("Payer Email")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(50)]
        String Payer_email_
        {
            get;
            set;
        }
        /// <summary>
        /// Total Number W2
        /// </summary>
        [ImportExportColumnName("Total Number W2")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(5)]
        String Total_number_W2_
        {
            // This count is stored as a string, not a number, with a limit of five characters.
            // "99999" is the largest count that fits, and the interface does not require the text
            // to be numeric.
            get;
            set;
        }
        /// <summary>
        /// Payer Phone
        /// </summary>
        [ImportExportColumnName("Payer Phone")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(14)]
        String Payer_phone_
        {
            get;
            set;
        }
        /// <summary>
        /// Establishment Number
        /// </summary>
        [ImportExportColumnName("Establishment Number")]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(4)]
        String Establishment_number_
        {
            // The four-character limit means "1234" fits but a five-character value exceeds it.
            get;
            set;
        }
        /// <summary>
        /// Wages Tips Other
        /// </summary>
        [ImportExportColumnName("Wages Tips Other")]
		[DisplayOrder(3)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Wages_tips_other_
        {
            // None of the W-3 amounts is marked Required. Because each is nullable, an empty box
            // (null) stays distinct from an entered 0.
            get;
            set;
        }
        /// <summary>
        /// Federal Tax Withheld
        /// </summary>
        [ImportExportColumnName("Federal Tax Withheld")]
		[DisplayOrder(4)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Federal_tax_withheld_
        {
            get;
            set;
        }
        /// <summary>
        /// Social Security Wages
        /// </summary>
        [ImportExportColumnName("Social Security Wages")]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Social_security_wages_
        {
            get;
            set;
        }
        /// <summary>
        /// Social Security Withheld
        /// </summary>
        [ImportExportColumnName("Social Security Withheld")]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Social_security_withheld_
        {
            get;
            set;
        }
        /// <summary>
        /// Medicare Wages Tips
        /// </summary>
        [ImportExportColumnName("Medicare Wages Tips")]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Medicare_wages_tips_
        {
            get;
            set;
        }
        /// <summary>
        /// Medicare Tax Withheld
        /// </summary>
        [ImportExportColumnName("Medicare Tax Withheld")]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Medicare_tax_withheld_
        {
            get;
            set;
        }
        /// <summary>
        /// Social Security Tips
        /// </summary>
        [ImportExportColumnName("Social Security Tips")]
		[DisplayOrder(9)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Social_security_tips_
        {
            get;
            set;
        }
        /// <summary>
        /// Allocated Tips
        /// </summary>
        [ImportExportColumnName("Allocated Tips")]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Allocated_tips_
        {
            get;
            set;
        }
        /// <summary>
        /// Dependent Care Benefits
        /// </summary>
        [ImportExportColumnName("Dependent Care Benefits")]
		[DisplayOrder(11)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Dependent_care_benefits_
        {
            get;
            set;
        }
        /// <summary>
        /// Nonqualified 457
        /// </summary>
        [ImportExportColumnName("Nonqualified 457")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Nonqualified_457_
        {
            get;
            set;
        }
        /// <summary>
        /// Deferred Compensation
        /// </summary>
        [ImportExportColumnName("Deferred Compensation")]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Deferred_compensation_
        {
            get;
            set;
        }
        /// <summary>
        /// Other Ein
        /// </summary>
        [ImportExportColumnName("Other Ein")]
		[DisplayOrder(14)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(10)]
        String Other_EIN_
        {
            // The 10-character limit equals nine digits plus one hyphen. Employer_ID_number_ has
            // the same limit and is marked Required, while this field is not.
            get;
            set;
        }
        /// <summary>
        /// Thirdparty Sick Pay
        /// </summary>
        [ImportExportColumnName("Thirdparty Sick Pay")]
		[DisplayOrder(15)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        String thirdparty_sick_pay_
        {
            // This string property is separate from the nullable Boolean Third_party_sickpay_. The
            // two have different types and names differing only in spacing and case, and the
            // interface does not link them.
            get;
            set;
        }
        /// <summary>
        /// State
        /// </summary>
        [ImportExportColumnName("State")]
		[DisplayOrder(16)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        String State_
        {
            // State_ has no length limit, while Employers_state_ allows 15 characters and
            // Employers_state_ID_ allows 20.
            get;
            set;
        }
        /// <summary>
        /// Employers State Id
        /// </summary>
        [ImportExportColumnName("Employers State Id")]
		[DisplayOrder(17)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(20)]
        String Employers_state_ID_
        {
            get;
            set;
        }
        /// <summary>
        /// Income Tax Withheld
        /// </summary>
        [ImportExportColumnName("Income Tax Withheld")]
		[DisplayOrder(18)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Income_tax_withheld_
        {
            // Income_tax_withheld_ and State_income_tax_ are separate nullable amounts, so setting
            // one leaves the other unchanged.
            get;
            set;
        }
        /// <summary>
        /// State Wages Tips
        /// </summary>
        [ImportExportColumnName("State Wages Tips")]
		[DisplayOrder(19)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> State_wages_tips_
        {
            get;
            set;
        }
        /// <summary>
        /// State Income Tax
        /// </summary>
        [ImportExportColumnName("State Income Tax")]
		[DisplayOrder(20)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> State_income_tax_
        {
            get;
            set;
        }
        /// <summary>
        /// Local Wages Tips
        /// </summary>
        [ImportExportColumnName("Local Wages Tips")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Local_wages_tips_
        {
            get;
            set;
        }
        /// <summary>
        /// Local Income Tips
        /// </summary>
        [ImportExportColumnName("Local Income Tips")]
		[DisplayOrder(22)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<decimal> Local_income_tips_
        {
            // The column name "Local Income Tips" matches the property name exactly, so changing
            // either side breaks the pairing between them.
            get;
            set;
        }
        /// <summary>
        /// Employers Contact Person
        /// </summary>
        [ImportExportColumnName("Employers Contact Person")]
		[DisplayOrder(23)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(27)]
        String Employers_contact_person_
        {
            // The contact person is limited to 27 characters, shorter than the 57 allowed for the
            // employer name lines.
            get;
            set;
        }
        /// <summary>
        /// Employers Telephone
        /// </summary>
        [ImportExportColumnName("Employers Telephone")]
		[DisplayOrder(24)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String Employers_telephone_
        {
            get;
            set;
        }
        /// <summary>
        /// Employers Fax Number
        /// </summary>
        [ImportExportColumnName("Employers Fax Number")]
		[DisplayOrder(25)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String Employers_fax_number_
        {
            get;
            set;
        }
        /// <summary>
        /// Employers Email Address
        /// </summary>
        [ImportExportColumnName("Employers Email Address")]
		[DisplayOrder(26)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
        String Employers_email_address_
        {
            get;
            // The display order jumps from 26 here to 28 on Employer_ID_number_; no member in this
            // interface uses 27.
            set;
        }
        /// <summary>
        /// Employer Id Number
        /// </summary>
        [ImportExportColumnName("Employer Id Number")]
		[DisplayOrder(28)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(10)]
        String Employer_ID_number_
        {
            // This is one of the eight properties in IW_3 marked Required.
            get;
            set;
        }
        /// <summary>
        /// Employers Name 1
        /// </summary>
        [ImportExportColumnName("Employers Name 1")]
		[DisplayOrder(29)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(57)]
        String Employers_name_1_
        {
            // Both employer name lines, this one and Employers_name_2_, are marked Required and
            // limited to 57 characters.
            get;
            set;
        }
        /// <summary>
        /// Employers Code
        /// </summary>
        [ImportExportColumnName("Employers Code")]
		[DisplayOrder(30)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String Employers_code_
        {
            get;
            set;
        }
        /// <summary>
        /// Employers Country
        /// </summary>
        [ImportExportColumnName("Employers Country")]
		[DisplayOrder(31)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[DefaultValue("US")]
		[MaxLength(2)]
        String Employers_country_
        {
            // Employers_country_ is the only member in this document with a DefaultValue
            // attribute, here "US". When that default is applied depends on code that reads the
            // attribute.
            get;
            set;
        }
        /// <summary>
        /// Employers State
        /// </summary>
        [ImportExportColumnName("Employers State")]
		[DisplayOrder(32)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(15)]
        String Employers_state_
        {
            get;
            set;
        }
        /// <summary>
        /// Employers City
        /// </summary>
        [ImportExportColumnName("Employers City")]
		[DisplayOrder(33)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(22)]
        String Employers_city_
        {
            // The employer city allows 22 characters, compared with 40 for the city fields in
            // IW_2G.
            get;
            set;
        }
        /// <summary>
        /// Employers Address 2
        /// </summary>
        [ImportExportColumnName("Employers Address 2")]
		[DisplayOrder(34)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String Employers_address_2_
        {
            // Both employer address lines are marked Required here, whereas the second street line
            // in IW_2G is optional.
            get;
            set;
        }
        /// <summary>
        /// Employers Address 1
        /// </summary>
        [ImportExportColumnName("Employers Address 1")]
		[DisplayOrder(35)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
        String Employers_address_1_
        {
            get;
            set;
        }
        /// <summary>
        /// Employers Name 2
        /// </summary>
        [ImportExportColumnName("Employers Name 2")]
		[DisplayOrder(36)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(57)]
        String Employers_name_2_
        {
            get;
            set;
        }
        /// <summary>Employers City State Zip
        /// </summary>
        [ImportExportColumnName("Employers City State Zip")]
		[DisplayOrder(37)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
        String Employers_City_State_Zip_
        {
           // This property has only a getter, so it cannot be assigned through IW_3 and the
           // implementer supplies its value. It is marked Required and limited to 60 characters.
           get;
        }
        /// <summary>
        /// Third Party Sickpay
        /// </summary>
        [ImportExportColumnName("Third Party Sickpay")]
		[DisplayOrder(38)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> Third_party_sickpay_
        {
            // Like the other checkbox properties, this is a nullable Boolean, so a box that was
            // never set (null) differs from one explicitly cleared (false).
            get;
            set;
        }
        /// <summary>
        /// 941
        /// </summary>
        [ImportExportColumnName("941")]
		[DisplayOrder(39)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> _941_
        {
            // The leading underscore is there because a C# identifier cannot start with a digit;
            // the column name stays "941".
            get;
            set;
        }
        /// <summary>
        /// Ct 1
        /// </summary>
        [ImportExportColumnName("Ct 1")]
		[DisplayOrder(40)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> Ct_1_
        {
            // This checkbox's column name is "Ct 1", with a space, so it differs from the
            // identifier Ct_1_.
            get;
            set;
        }
        /// <summary>
        /// Military
        /// </summary>
        [ImportExportColumnName("Military")]
		[DisplayOrder(41)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> Military_
        {
            get;
            set;
        }
        /// <summary>
        /// Hshld Emp
        /// </summary>
        [ImportExportColumnName("Hshld Emp")]
		[DisplayOrder(42)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> Hshld_emp_
        {
            get;
            set;
        }
        /// <summary>
        /// 943
        /// </summary>
        [ImportExportColumnName("943")]
		[DisplayOrder(43)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> _943_
        {
            get;
            set;
        }
        /// <summary>
        /// 944
        /// </summary>
        [ImportExportColumnName("944")]
		[DisplayOrder(44)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> _944_
        {
            get;
            set;
        }
        /// <summary>
        /// Medicare Govt Emp
        /// </summary>
        [ImportExportColumnName("Medicare Govt Emp")]
		[DisplayOrder(45)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> Medicare_govt_emp_
        {
            get;
            set;
        }
        /// <summary>
        /// None Apply
        /// </summary>
        [ImportExportColumnName("None Apply")]
		[DisplayOrder(46)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> None_apply_
        {
            // The interface states no rule linking None_apply_ to the other checkboxes, so it can
            // hold true at the same time as any of them.
            get;
            set;
        }
        /// <summary>
        /// State Local Non 501C
        /// </summary>
        [ImportExportColumnName("State Local Non 501C")]
		[DisplayOrder(47)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> State_local_non_501c_
        {
            get;
            set;
        }
        /// <summary>
        /// 501C Non Govt
        /// </summary>
        [ImportExportColumnName("501C Non Govt")]
		[DisplayOrder(48)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> _501c_non_govt_
        {
            // The leading underscore lets the property name begin with "501", which a C#
            // identifier cannot start with directly.
            get;
            set;
        }
        /// <summary>
        /// State Local 501C
        /// </summary>
        [ImportExportColumnName("State Local 501C")]
		[DisplayOrder(49)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> State_local_501c_
        {
            get;
            set;
        }
        /// <summary>
        /// Federal Govt
        /// </summary>
        [ImportExportColumnName("Federal Govt")]
		[DisplayOrder(50)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
        System.Nullable<Boolean> Federal_govt_
        {
            // This property has the highest DisplayOrder in IW_3, 50.
            get;
            set;
        }
    }
}
