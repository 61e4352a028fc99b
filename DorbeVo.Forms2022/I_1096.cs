namespace DorbeVo.Forms2022
{
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.ComponentModel.DataAnnotations;

    [DataInterface]
    [FormYear(2022)]
    [FormType("1096")]
    [ImportExportTitle("1096")]
    [DisplayOrder(10)]
    public interface I_1096 : IId
    {
        /// <summary>
        /// For the list of the state the IRS allows you to write.
        /// </summary>
        /// <returns>List of states.</returns>
        List<string> StateFilingList();

        /////////////////////////////////////////////////////////////////////////////
        // FILERS Details
        /////////////////////////////////////////////////////////////////////////////
        #region Filers Details

        /// <summary>
        /// Gets or sets the FILERS street address.
        /// </summary>
        [ImportExportColumnName("Filers Address 1")]
        [DisplayOrder(0)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string FILERS_address_1 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-OID forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Oid 96")]
        [DisplayOrder(0)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_oid_96 { get; set; }

        /// <summary>
        /// Gets or sets filers First and Last name or Businesses name.
        /// </summary>
        [ImportExportColumnName("Filers Name1")]
        [DisplayOrder(1)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string FILERS_name1 { get; set; }

        /// <summary>
        /// Gets or sets filers name continued.
        /// </summary>
        [ImportExportColumnName("Filers Name2")]
        [DisplayOrder(2)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(50)]
        string FILERS_name2 { get; set; }

        /// <summary>
        /// Gets or sets the FILERS second address line.
        /// </summary>
        [ImportExportColumnName("Filers Address2")]
        [DisplayOrder(3)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string FILERS_address2 { get; set; }

        /// <summary>
        /// Gets or sets the Employers Contact Information.
        /// </summary>
        [ImportExportColumnName("Employers Contact Person")]
        [DisplayOrder(4)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(35)]
        string Employers_contact_person { get; set; }

        /// <summary>
        /// Gets or sets the Employers Contact Information.
        /// </summary>
        [ImportExportColumnName("Telephone Number")]
        [DisplayOrder(5)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string Telephone_number { get; set; }

        /// <summary>
        /// Gets or sets the Employers Contact Information.
        /// </summary>
        [ImportExportColumnName("Email Address")]
        [DisplayOrder(6)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(40)]
        string Email_address { get; set; }

        /// <summary>
        /// Gets or sets the Employers Contact Information.
        /// </summary>
        [ImportExportColumnName("Fax Number")]
        [DisplayOrder(7)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(15)]
        string Fax_number { get; set; }

        /// <summary>
        /// Gets or sets filers Employers Identification Number.
        /// </summary>
        [ImportExportColumnName("Employer Identification Number")]
        [DisplayOrder(8)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(11)]
        string Employer_Identification_Number { get; set; }

        /// <summary>
        /// Gets or sets filers Social Security Number.
        /// </summary>
        [ImportExportColumnName("Social Security Number")]
        [DisplayOrder(9)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(11)]
        string Social_security_number { get; set; }

        /// <summary>
        /// Gets or sets the number of forms counted.
        /// </summary>
        [ImportExportColumnName("Total Number Forms")]
        [DisplayOrder(10)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(15)]
        string Total_number_forms { get; set; }

        /// <summary>
        /// Gets or sets the federal income tax withheld.
        /// </summary>
        [ImportExportColumnName("Federal Tax Withheld")]
        [DisplayOrder(11)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        decimal? Federal_tax_withheld { get; set; }

        /// <summary>
        /// Gets or sets the total amount reported with this Form 1096.
        /// </summary>
        [ImportExportColumnName("Total Amount Form 1096")]
        [DisplayOrder(12)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        decimal? Total_amount_Form_1096 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether Misc/NEC.
        /// </summary>
        [ImportExportColumnName("1099Misc Nec")]
        [DisplayOrder(13)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099Misc_NEC { get; set; }

        /// <summary>
        /// Gets or sets the selected payer.
        /// </summary>
        [ImportExportColumnName("Select Payer")]
        [DisplayOrder(14)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        string Select_Payer { get; set; }

        /// <summary>
        /// Gets or sets filers city without including state or zip code.
        /// </summary>
        [ImportExportColumnName("Filers City")]
        [DisplayOrder(15)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(40)]
        string FILERS_city_ { get; set; }

        /// <summary>
        /// Gets or sets filers state.
        /// </summary>
        [ImportExportColumnName("Filers State")]
        [DisplayOrder(16)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(23)]
        string FILERS_state_ { get; set; }

        /// <summary>
        /// Gets or sets filers country code.
        /// </summary>
        [ImportExportColumnName("Filers Country")]
        [DisplayOrder(17)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(2)]
        [DefaultValue("US")]
        string FILERS_country_ { get; set; }

        /// <summary>
        /// Gets or sets filers postal code.
        /// </summary>
        [ImportExportColumnName("Filers Zip")]
        [DisplayOrder(18)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [MaxLength(10)]
        string FILERS_zip_ { get; set; }

        /// <summary>
        /// Gets a concatenated string of the filers city, state, country and zip.
        /// </summary>
        [ImportExportColumnName("Filers City State Country Zip")]
        [DisplayOrder(19)]
        [PrintOrder]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(70)]
        string FILERS_city_state_country_zip { get; }

        #endregion Filers Details

        /////////////////////////////////////////////////////////////////////////////
        // Child Form list
        /////////////////////////////////////////////////////////////////////////////
        #region child forms

        /// <summary>
        /// Gets or sets a value indicating whether W-2G forms are transmitted.
        /// </summary>
        [ImportExportColumnName("W 2G 32")]
        [DisplayOrder(20)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? w_2g_32 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1097-BTC forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1097 Btc 50")]
        [DisplayOrder(21)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1097_btc_50 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1098 forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1098 81")]
        [DisplayOrder(22)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1098_81 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1098-C forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1098 C 78")]
        [DisplayOrder(23)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1098_c_78 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1098-E forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1098 E 84")]
        [DisplayOrder(24)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1098_e_84 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1098-F forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1098 F 03")]
        [DisplayOrder(25)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1098_f_03 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1098-Q forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1098 Q 74")]
        [DisplayOrder(26)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1098_q_74 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1098-T forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1098 T 83")]
        [DisplayOrder(27)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1098_t_83 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-A forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 A 80")]
        [DisplayOrder(28)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_a_80 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-B forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 B 79")]
        [DisplayOrder(29)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_b_79 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-C forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 C 85")]
        [DisplayOrder(30)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_c_85 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-CAP forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Cap 73")]
        [DisplayOrder(31)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_cap_73 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-DIV forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Div 91")]
        [DisplayOrder(32)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_div_91 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-G forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 G 86")]
        [DisplayOrder(33)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_g_86 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-INT forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Int 92")]
        [DisplayOrder(34)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_int_92 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-K forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 K 10")]
        [DisplayOrder(35)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_k_10 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-LS forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Ls 16")]
        [DisplayOrder(36)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_ls_16 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-LTC forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Ltc 93")]
        [DisplayOrder(37)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_ltc_93 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-MISC forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Misc 95")]
        [DisplayOrder(38)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_misc_95 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-NEC forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Nec 71")]
        [DisplayOrder(39)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_nec_71 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-PATR forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Patr 97")]
        [DisplayOrder(40)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_patr_97 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-Q forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Q 31")]
        [DisplayOrder(41)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_q_31 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-QA forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Qa 1A")]
        [DisplayOrder(42)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_qa_1a { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-R forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 R 98")]
        [DisplayOrder(43)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_r_98 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-S forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 S 75")]
        [DisplayOrder(44)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_s_75 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-SA forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Sa 94")]
        [DisplayOrder(45)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_sa_94 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 1099-SB forms are transmitted.
        /// </summary>
        [ImportExportColumnName("1099 Sb 43")]
        [DisplayOrder(46)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _1099_sb_43 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 3921 forms are transmitted.
        /// </summary>
        [ImportExportColumnName("3921 25")]
        [DisplayOrder(47)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _3921_25 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 3922 forms are transmitted.
        /// </summary>
        [ImportExportColumnName("3922 26")]
        [DisplayOrder(48)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _3922_26 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 5498 forms are transmitted.
        /// </summary>
        [ImportExportColumnName("5498 28")]
        [DisplayOrder(49)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _5498_28 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 5498-ESA forms are transmitted.
        /// </summary>
        [ImportExportColumnName("5498 Esa 72")]
        [DisplayOrder(50)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _5498_esa_72 { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 5498-QA forms are transmitted.
        /// </summary>
        [ImportExportColumnName("5498 Qa 2A")]
        [DisplayOrder(51)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _5498_qa_2a { get; set; }

        /// <summary>
        /// Gets or sets a value indicating whether 5498-SA forms are transmitted.
        /// </summary>
        [ImportExportColumnName("5498 Sa 27")]
        [DisplayOrder(52)]
        [PrintOrder]
        [ImportExportExampleData("")]
        bool? _5498_sa_27 { get; set; }

        #endregion child forms
    }
}
