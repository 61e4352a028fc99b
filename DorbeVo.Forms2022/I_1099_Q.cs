using System;
using System.Collections.Generic;
using System.Linq;
using DorbeVo;
using System.Diagnostics.CodeAnalysis;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// This interface is for the data recieved from bulk and sent to the PDF. 
    /// Each of the values must use the snytax of <PdfName/> <Forms2022StringReplaceName/> <PrintOrder/> <ImportExportColumnName/> using the following rules.
    /// 1) The Pdf name will be the internal name of the PDF feild. Examples: BOX2[0], F2[0], F[16], Check Box15
    /// the pdf feild with the form name of F[16] would be NON_ as it is an invalad c# name.
    /// Please do not leave space after the '[' or before the']' as it will cause an error within the program.
    /// this value will be the on in the dictonary that is returned from the bridge.GenerateArray function.
    /// 
    /// 2) The 2022StringReplace name will be the unserstanible values we decided on once we went through the unkown values and replaced them 
    /// THIS VALUE MUST BE A VALID C# NAME AS THE WAY WE GET VALUES FROM THE CLASS REQUIRE IT TO BE A VALID NAME
    /// WE ARE CURRENTLY PUTTING THIS AS THE NAME OF THE PROPERTY FOR THE INTERFACE
    /// THIS VALUE WILL ALSO BE THE VALUE THAT THE JSON AND XML WILL SHOW UP WITH.
    /// 
    /// 3) print order this is the order that these values will be printed on the PDF, THIS WILL NEED TO BE DOUBLE CHECKED.
    /// IF YOU SEE A PROBLEM WITH THE ORDER PLEASE REPORT THIS PROBLEM WITH THE FORMS, TO US, OR FIX IT YOURSELF.
    /// 
    /// 4) these are the names that we can currently import from the CSV file.
    /// </summary>
    [DataInterface, FormYear(2022), FormType("1099-Q"), ImportExportTitle("1099-Q"), DisplayOrder(22)]
    public interface I_1099_Q : IId
    {
        List<string> StateFilingList();
        #region Checkboxes

        /// <summary>
        ///COMB ,F1[0], checkbox 1, Void, <see cref="VOID_"/>
        /// </summary>
        [ImportExportColumnName("Void"), DisplayOrder(0), PrintOrder(0), ImportExportExampleData("")]
        bool? VOID_ { get; set; }

        #endregion
        #region Text

        [ImportExportColumnName("Calendar Year"), DisplayOrder(0), PrintOrder(0), ImportExportExampleData(""), MaxLength(2)]
        string calendar_year_ { get; set; }
        /// <summary>
        ///F1-3[0] ,41, PAYER'S telephone number:, <see cref="PAYERS_phone_"/>
        /// </summary>
        [ImportExportColumnName("Payers Phone"), DisplayOrder(0), PrintOrder(0), ImportExportExampleData(""), MaxLength(14)]
        string PAYERS_phone_ { get; set; }
        /// <summary>
        ///F2[0] ,2, Account Number, Account Number, <see cref="Account_number_"/>
        /// </summary>
        [ImportExportColumnName("Account Number"), DisplayOrder(1), PrintOrder(0), ImportExportExampleData(""), MaxLength(20)]
        string Account_number_ { get; set; }
        /// <summary>
        ///F2[1] ,1, PAYER'S name and ZIP code, Payers Name1, <see cref="PAYERS_Name1_"/>
        /// </summary>
        [ImportExportColumnName("Payers Name1"), DisplayOrder(2), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string PAYERS_Name1_ { get; set; }
        /// <summary>
        ///F2[2] ,1, PAYER'S Federal identification number, Payers Trustees Tin, <see cref="PAYERS_TRUSTEES_TIN_"/>
        /// </summary>
        [ImportExportColumnName("Payers Trustees Tin"), DisplayOrder(3), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(11)]
        string PAYERS_TRUSTEES_TIN_ { get; set; }
        /// <summary>
        ///F2[3] ,1, RECIPIENT'S identification number, Recipients Tin, <see cref="RECIPIENTS_TIN_"/>
        /// </summary>
        [ImportExportColumnName("Recipients Tin"), DisplayOrder(4), PrintOrder(0), ImportExportExampleData(""), MaxLength(11)]
        string RECIPIENTS_TIN_ { get; set; }
        /// <summary>
        ///Name1[0] ,1, First payee name line, Recipients Name1, <see cref="RECIPIENTS_Name1_"/>
        /// </summary>
        [ImportExportColumnName("Recipients Name1"), DisplayOrder(5), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string RECIPIENTS_Name1_ { get; set; }
        /// <summary>
        ///Name2[0] ,1, Second payee name line, Recipients Name2, <see cref="RECIPIENTS_Name2_"/>
        /// </summary>
        [ImportExportColumnName("Recipients Name2"), DisplayOrder(6), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string RECIPIENTS_Name2_ { get; set; }
        [ImportExportColumnName("Recipients City"), DisplayOrder(7), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string RECIPIENTS_city_ { get; set; }
        [ImportExportColumnName("Recipients State"), DisplayOrder(8), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(23)]
        string RECIPIENTS_state_ { get; set; }
        [ImportExportColumnName("Recipients Country"), DisplayOrder(9), PrintOrder(0), ImportExportExampleData(""), MaxLength(2)]
        string RECIPIENTS_country_ { get; set; }
        [ImportExportColumnName("Recipients Zip"), DisplayOrder(10), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(15)]
        string RECIPIENTS_ZIP_ { get; set; }
        /// <summary>
        ///BOX1[5] ,5, Gross distribution, Gross distribution, <see cref="Gross_distribution_"/>
        /// </summary>
        [ImportExportColumnName("Gross Distribution"), DisplayOrder(11), PrintOrder(0), ImportExportExampleData("")]
        decimal? Gross_distribution_ { get; set; }
        /// <summary>
        ///BOX2[0] ,6, Earnings, Earnings, <see cref="Earnings_"/>
        /// </summary>
        [ImportExportColumnName("Earnings"), DisplayOrder(12), PrintOrder(0), ImportExportExampleData("")]
        decimal? Earnings_ { get; set; }
        /// <summary>
        ///BOX3[0] ,7, 8, Basis, Basis, <see cref="Basis_"/>
        /// </summary>
        [ImportExportColumnName("Basis"), DisplayOrder(13), PrintOrder(0), ImportExportExampleData("")]
        decimal? Basis_ { get; set; }
        [ImportExportColumnName("Corrected"), DisplayOrder(14), PrintOrder(0), ImportExportExampleData("")]
        bool? CORRECTED_ { get; set; }
        [ImportExportColumnName("Trustee Trustee"), DisplayOrder(15), PrintOrder(0), ImportExportExampleData("")]
        bool? Trustee_trustee_ { get; set; }
        [ImportExportColumnName("Designated Beneficiary"), DisplayOrder(16), PrintOrder(0), ImportExportExampleData("")]
        bool? Designated_beneficiary_ { get; set; }
        [ImportExportColumnName("Distribution From"), DisplayOrder(17), PrintOrder(0), ImportExportExampleData("")]
        e_1099_QDistribution_from_ Distribution_from_ { get; set; }
        [ImportExportColumnName("Payers State"), DisplayOrder(18), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(23)]
        string PAYERS_state_ { get; set; }
        [ImportExportColumnName("Payers Country Code"), DisplayOrder(19), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(2)]
        string PAYERS_country_code_ { get; set; }
        [ImportExportColumnName("Payers Zip Code"), DisplayOrder(20), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(15)]
        string PAYERS_ZIP_code_ { get; set; }
        [ImportExportColumnName("Payers Telephone Number"), DisplayOrder(21), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(15)]
        string PAYERS_telephone_number_ { get; set; }
        /// <summary>
        ///PAYERS_Name2[0] ,20, Payers Name2, Payer's name, line 2, <see cref="PAYERS_Name2_"/>
        /// </summary>
        [ImportExportColumnName("Payers Name2"), DisplayOrder(22), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string PAYERS_Name2_ { get; set; }
        [ImportExportColumnName("Payers City"), DisplayOrder(23), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string PAYERS_city_ { get; set; }
        [ImportExportColumnName("Payers Address1"), DisplayOrder(24), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string PAYERS_address1_ { get; set; }
        [ImportExportColumnName("Payers Address2"), DisplayOrder(25), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string PAYERS_address2_ { get; set; }
        [ImportExportColumnName("Recipients Address1"), DisplayOrder(26), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(40)]
        string RECIPIENTS_address1_ { get; set; }
        [ImportExportColumnName("Recipients Address2"), DisplayOrder(27), PrintOrder(0), ImportExportExampleData(""), MaxLength(40)]
        string RECIPIENTS_address2_ { get; set; }
        [ImportExportColumnName("Fair Market Value"), DisplayOrder(28), PrintOrder(0), ImportExportExampleData("")]
        decimal? Fair_market_value_ { get; set; }
        [ImportExportColumnName("Distribution Code"), DisplayOrder(29), PrintOrder(0), ImportExportExampleData("")]
        string Distribution_code_ { get; set; }
        /// <summary>
        ///city_state_zip_PAYER[0] ,56, first description line, First description line, <see cref="PAYERS_city_state_country_zip_"/>
        /// </summary>
        [ImportExportColumnName("Payers City State Country Zip"), DisplayOrder(30), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(60)]
        string PAYERS_city_state_country_zip_ { get; }
        [ImportExportColumnName("Recipients City State Country Zip"), DisplayOrder(31), PrintOrder(0), ImportExportExampleData(""), Required, MaxLength(60)]
        string RECIPIENTS_city_state_country_zip_ { get; }
        /// <summary>
        ///PAYERS_email[0] ,63, PAYER'S e-mail address, Payers email, <see cref="PAYERS_email_"/>
        /// </summary>
        [ImportExportColumnName("Payers Email"), DisplayOrder(32), PrintOrder(0), ImportExportExampleData(""), MaxLength(250)]
        string PAYERS_email_ { get; set; }
        /// <summary>
        ///RECIPIENTS_email[0] ,64, RECIPIENT'S e-mail address, Recipients email, <see cref="RECIPIENTS_email_"/>
        /// </summary>
        [ImportExportColumnName("Recipients Email"), DisplayOrder(33), PrintOrder(0), ImportExportExampleData(""), MaxLength(250)]
        string RECIPIENTS_email_ { get; set; }
        /// <summary>
        ///RECIPIENTS_phone[0] ,65, Recipient's Telephone Number, RECIPIENT'S phone number, <see cref="RECIPIENTS_phone_"/>
        /// </summary>
        [ImportExportColumnName("Recipients Phone"), DisplayOrder(34), PrintOrder(0), ImportExportExampleData(""), MaxLength(14)]
        string RECIPIENTS_phone_ { get; set; }
        #endregion
    }
}
