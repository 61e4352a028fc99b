/*
 * Declares the shape of one 2022 W-2 record as an interface. Each property's attributes give its
 * column header, screen position, print position and help text, plus any print label, required
 * flag, length limit, default or uppercase forcing. The properties run in blocks: employer fields
 * mapped to IHasPayerInformation members, employee fields mapped by name strings, boxes 1 through
 * 14, two parallel state and local blocks, filer codes, Void, and two read-only combined address
 * lines. DisplayOrder climbs from 0 to 72 with no gap or repeat, while every PrintOrder is 0.
 * StateFilingList is the one method; everything else is data.
 */
using EFormCommon.Enum;
using DorbeVo.Payer;
using DorbeVo.Recipient;
using FormBase;
using FormBase.Attributes;
using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// The type-level attributes tag the interface for form year 2022 and form type "W-2", with the
    /// import and export title "W-2" and DisplayOrder 1. The property-level DisplayOrder values are
    /// a separate sequence that starts again at 0. Implementers must also satisfy IId.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("W-2")]
    [ImportExportTitle("W-2")]
    [DisplayOrder(1)]
    public interface IW_2 : IId
    {
        /// <summary>
         /// This function returns the list of the state name that supports file directly
         /// </summary>
        List<string> StateFilingList();

        //Payer
        /// <summary>
        /// Eport Data Communication TIN
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.TinNumber))]
        [ImportExportColumnName("Employer identification number (EIN)")]
        [DisplayOrder(Order = 0)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
        [SbaPrintColumnName("P-EIN")]
        [Required]
        [MaxLength(11)]
        string Employer_ID_number_ { get; set; }


        /// <summary>
        /// Eport Data Communication Name
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.Name))]
        [ImportExportColumnName("Employer's name")]
        [DisplayOrder(Order = 1)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1")]
        [Required]
        [MaxLength(250)]
        string Employers_Name_ { get; set; }

        /// <summary>
        /// Eport Data Communication Address 1
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.StreetAddress))]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(Order = 2)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        string Employers_address_1_ { get; set; }
        /// <summary>
        /// Eport Data Communication Address 2
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.StreetAddress2))]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(Order = 3)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's Address 2 may  contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2")]
        [MaxLength(250)]
        string Employers_address_2_ { get; set; }

        /// <summary>
        /// Eport Data Communication City
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.City))]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(Order = 4)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
        [Required]
        [MaxLength(60)]
        string Employers_city_ { get; set; }

        /// <summary>
        /// Eport Data Communication State or province
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.State))]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(Order = 5)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("P-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string Employers_state_ { get; set; }

        /// <summary>
        /// Eport Data Communication Country Code
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.Country))]
        [ImportExportColumnName("Country")]
        [DisplayOrder(Order = 6)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("P-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string Employers_country_code_ { get; set; }

        /// <summary>
        /// Eport Data Communication Foreign Postal Code
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.PostalCode))]
        [ImportExportColumnName("ZIP code")]
        [DisplayOrder(Order = 7)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("P-Zip")]
        [Required]
        [MaxLength(15)]
        string Employers_ZIP_code_ { get; set; }
       
      //Eport Data Communication Phone Number
        
        [IPayerAttribute(nameof(IHasPayerInformation.PhoneNumber))]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(Order = 8)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
         [SbaPrintColumnName("P-Phone")]
        [Required]
        [MaxLength(25)]
        string Payers_phone_ { get; set; }


        /// <summary>
        /// The employer email closes the payer block at DisplayOrder 9. It is the one payer field
        /// without an SbaPrintColumnName, and like street address 2 it has no Required attribute.
        /// Like the rest of the payer block, it maps through nameof, so renaming a member of
        /// IHasPayerInformation breaks the build here instead of leaving a stale name.
        /// </summary>
        [IPayerAttribute(nameof(IHasPayerInformation.Email))]
        [ImportExportColumnName("Email")]
        [DisplayOrder(Order = 9)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string Payer_email_ { get; set; }
        
        //Recipient
        /// <summary>
        /// Eport Data Communication TIN for recipient
        /// </summary>
        [IRecipientAttribute("TinNumber")]
        [ImportExportColumnName("Employee’s social security number (SSN)")]
        [DisplayOrder(Order = 10)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX.")]
        [SbaPrintColumnName("R-SSN")]
        [Required]
        [MaxLength(11)]
        string Employee_social_number_ { get; set; }

        /// <summary>
        /// Eport Data Communication First name for recipient
        /// </summary>
        [IRecipientAttribute("FirstName")]
        [ImportExportColumnName("Employee's first name")]
        [DisplayOrder(Order = 11)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("R-First name")]
        [Required]
        [MaxLength(250)]
        string Employees_first_name_ { get; set; }

        /// <summary>
        /// Eport Data Communication middle initital for recipient
        /// </summary>
        [IRecipientAttribute("MiddleName")]
        [ImportExportColumnName("Employee's  middle initial")]
        [DisplayOrder(Order = 12)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Middle Initial must contain 1 alpha character.")]
        [Required]
        [MaxLength(250)]
        string Employees_initial_ { get; set; }

        /// <summary>
        /// Eport Data Communication Last Name for recipient
        /// </summary>
        [IRecipientAttribute("LastName")]
        [ImportExportColumnName("Employee's last name")]
        [DisplayOrder(Order = 13)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank.")]
        [SbaPrintColumnName("R-Last Name/Company")]
        [Required]
        [MaxLength(250)]
        string Employees_last_name_ { get; set; }

        /// <summary>
        /// Eport Data Communication Suffix for recipient
        /// </summary>
        [IRecipientAttribute("Suffix")]
        [ImportExportColumnName("Employee's suffix")]
        [DisplayOrder(Order = 14)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [Required]
        [MaxLength(25)]
        string Employees_suffix_ { get; set; }
       

        /// <summary>
        /// Eport Data Communication Address 1 for recipient
        /// </summary>
        [IRecipientAttribute("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(Order = 15)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr Line 1")]
        [Required]
        [MaxLength(250)]
        string Employees_address_1_ { get; set; }


        /// <summary>
        /// Eport Data Communication Address 2 for recipient
        /// </summary>
        [IRecipientAttribute("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(Order = 16)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr Line 2")]
        [Required]
        [MaxLength(250)]
        string Employees_address_2_ { get; set; }
        /// <summary>
        /// Eport Data Communication City for recipient
        /// </summary>
        [IRecipientAttribute("City")]
        [ImportExportColumnName("City or town")]
        [DisplayOrder(Order = 17)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required]
        [MaxLength(60)]
        string Employees_city_ { get; set; }

        /// <summary>
        /// Eport Data Communication State or Province for recipient
        /// </summary>
        [IRecipientAttribute("State")]
        [ImportExportColumnName("State or province")]
        [DisplayOrder(Order = 18)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string Employees_state_ { get; set; }

        /// <summary>
        /// Eport Data Communication Country for recipient
        /// </summary>
        [IRecipientAttribute("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(Order = 19)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string Employees_country_ { get; set; }

        /// <summary>
        /// Eport Data Communication Zip code for recipient
        /// </summary>
        [IRecipientAttribute("PostalCode")]
        [ImportExportColumnName("ZIP code")]
        [DisplayOrder(Order = 20)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's ZIp or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required]
        [MaxLength(15)]
        string Employees_ZIP_code_ { get; set; }


        //Eport Data Communication Phone Number for recipient
        [IRecipientAttribute("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(Order = 21)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [MaxLength(25)]
        string Recipient_phone_ { get; set; }

        /// <summary>
        /// The recipient email ends the recipient block at DisplayOrder 22, and its MaxLength is 50
        /// against 250 for the employer email. In this block only phone and email lack Required;
        /// street address 2 is Required here, though the employer's is not. The recipient mappings
        /// are plain strings such as "Email" rather than nameof, so the compiler checks none of
        /// them against a member, and a rename on the target side must be matched here by hand.
        /// </summary>
        [IRecipientAttribute("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(Order = 22)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("If an employee email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
        [MaxLength(50)]
        string Recipient_email_ { get; set; }

        //Form
        [ImportExportColumnName("Control number")]
        [DisplayOrder(Order = 23)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Employee's Control Number can contain up to 7 alpha-numeric characters.")]
        [SbaPrintColumnName("R-control no")]
        [Required]
        [MaxLength(50)]
        string Control_number_ { get; set; }

        /// <summary>
        /// Box 1 opens the money fields at DisplayOrder 24, and each later box takes the next
        /// number. Amounts are decimal?, so an empty cell can stay null instead of becoming 0. None
        /// of the amount properties carries MaxLength, so the 11-character limit appears only in
        /// the example text.
        /// </summary>
        [ImportExportColumnName("1 Wages, tips, other compensation")]
        [DisplayOrder(Order = 24)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 1 amt")]
        [Required]
        decimal? Wages_tips_other_ { get; set; }


        /// <summary>
        /// Box 2 sits at DisplayOrder 25. Like every box column, its header starts with the box
        /// number ("2 ..."), and its print label "Box 2 amt" repeats that number.
        /// </summary>
        [ImportExportColumnName("2 Federal income tax withheld")]
        [DisplayOrder(Order = 25)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 2 amt")]
        [Required]
        decimal? Federal_tax_withheld_ { get; set; }

        /// <summary>
        /// Boxes 3 and 4 (DisplayOrder 26 and 27) are the social security wage and tax pair. Box 7,
        /// the social security tips at 30, sits apart from them, after the Medicare pair.
        /// </summary>
        [ImportExportColumnName("3 Social security wages")]
        [DisplayOrder(Order = 26)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 3 amt")]
        [Required]
        decimal? Social_security_wages_ { get; set; }


        [ImportExportColumnName("4 Social security tax withheld")]
        [DisplayOrder(Order = 27)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 4 amt")]
        [Required]
        decimal? Social_security_withheld_ { get; set; }

        /// <summary>
        /// Boxes 5 and 6 (DisplayOrder 28 and 29) form the Medicare wage and tax pair, each printed
        /// under its own "Box N amt" label.
        /// </summary>
        [ImportExportColumnName("5 Medicare wages and tips")]
        [DisplayOrder(Order = 28)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 5 amt")]
        [Required]
        decimal? Medicare_wages_tips_ { get; set; }


        [ImportExportColumnName("6 Medicare tax withheld")]
        [DisplayOrder(Order = 29)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 6 amt")]
        [Required]
        decimal? Medicare_tax_withheld_ { get; set; }

        /// <summary>
        /// Box 7 at DisplayOrder 30 and box 8 at 31 are the two tip amounts, and both carry
        /// Required like the rest of boxes 1 to 11.
        /// </summary>
        [ImportExportColumnName("7 Social security tips")]
        [DisplayOrder(Order = 30)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 7 amt")]
        [Required]
        decimal? Social_security_tips_ { get; set; }


        [ImportExportColumnName("8 Allocated tips")]
        [DisplayOrder(Order = 31)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 8 amt")]
        [Required]
        decimal? Allocated_tips_ { get; set; }


        /// <summary>
        /// Box numbering jumps from 8 to 10 here, while DisplayOrder goes straight from 31 to 32.
        /// No property stands for box 9, so inserting one means shifting every later DisplayOrder
        /// to keep the sequence free of gaps and repeats.
        /// </summary>
        [ImportExportColumnName("10 Dependent care benefits")]
        [DisplayOrder(Order = 32)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 10 amt")]
        [Required]
        decimal? Dependent_care_benefits_ { get; set; }

        /// <summary>
        /// Box 11's property name is Nonqualified_457_, while its header "11 Nonqualified plans"
        /// and print label "Box 11 amt" carry the box number that the name lacks.
        /// </summary>
        [ImportExportColumnName("11 Nonqualified plans")]
        [DisplayOrder(Order = 33)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 11 amt")]
        [Required]
        decimal? Nonqualified_457_ { get; set; }


        /// <summary>
        /// Box 12 is split into four slots, a through d, each a code string followed by an amount.
        /// Every code has MaxLength 2 and ForceUppercase, and the longest listed codes, such as AA,
        /// use exactly the 2-character limit.
        /// </summary>
        [ImportExportColumnName("12a Code A")]
        [DisplayOrder(Order = 34)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12a code")]
        [Required]
        [ForceUppercase]
        [MaxLength(2)]
        string _12_code_a_ { get; set; }

        /// <summary>
        /// Each slot puts its code and amount on adjacent DisplayOrder numbers: 34/35, 36/37, 38/39
        /// and 40/41, code first.
        /// </summary>
        [ImportExportColumnName("12a Amount A")]
        [DisplayOrder(Order = 35)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12a amt")]
        [Required]
        decimal? _12_amt_a_ { get; set; }

        /// <summary>
        /// Slot b repeats slot a's attribute set, changing only the letter, the DisplayOrder and
        /// the print label. The four code properties keep identical limits, so a rule change to one
        /// normally applies to all four.
        /// </summary>
        [ImportExportColumnName("12b Code B")]
        [DisplayOrder(Order = 36)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12b code")]
        [Required]
        [ForceUppercase]
        [MaxLength(2)]
        string _12_code_b_ { get; set; }

        [ImportExportColumnName("12b Amount B")]
        [DisplayOrder(Order = 37)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12b amt")]
        [Required]
        decimal? _12_amt_b_ { get; set; }


        /// <summary>
        /// The slot c code sits at DisplayOrder 38. Its header "12c Code C" and print label "Box
        /// 12c code" carry the same letter that ends _12_code_c_.
        /// </summary>
        [ImportExportColumnName("12c Code C")]
        [DisplayOrder(Order = 38)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12c code")]
        [Required]
        [ForceUppercase]
        [MaxLength(2)]
        string _12_code_c_ { get; set; }

        [ImportExportColumnName("12c Amount C")]
        [DisplayOrder(Order = 39)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12c amt")]
        [Required]
        decimal? _12_amt_c_ { get; set; }

        [ImportExportColumnName("12d Code D")]
        [DisplayOrder(Order = 40)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12d code")]
        [Required]
        [ForceUppercase]
        [MaxLength(2)]
        string _12_code_d_ { get; set; }

        /// <summary>
        /// The slot d amount at 41 is the last box 12 field; box 13's checkboxes follow at 42 to
        /// 44.
        /// </summary>
        [ImportExportColumnName("12d Amount D")]
        [DisplayOrder(Order = 41)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12d amt")]
        [Required]        
        decimal? _12_amt_d_ { get; set; }


        /// <summary>
        /// Box 13 is three separate bool? checkboxes rather than one coded value. A blank cell can
        /// stay null, and the example text states that blank counts as FALSE. Their print labels
        /// run "Box 13 CB 1" to "CB 3" in the same order as DisplayOrder 42 to 44.
        /// </summary>
        [ImportExportColumnName("13 Statutory employee")]
        [DisplayOrder(Order = 42)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 1")]
        [Required]
        bool? Statutory_employee_ { get; set; }

        [ImportExportColumnName("13 Retirement plan")]
        [DisplayOrder(Order = 43)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 2")]
        [Required]
        bool? Retirement_plan_ { get; set; }

        /// <summary>
        /// The third checkbox's property name drops the hyphen from "Third-party", because a C#
        /// identifier cannot contain one.
        /// </summary>
        [ImportExportColumnName("13 Third-party sick pay")]
        [DisplayOrder(Order = 44)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 3")]
        [Required]
        bool? Thirdparty_sick_pay_ { get; set; }



        /// <summary>
        /// Box 14 holds three pairs, a to c, of free text and an amount on DisplayOrder 45 to 50.
        /// Each text part has MaxLength 25 and each amount is decimal?, mirroring box 12's pairing
        /// but without uppercase forcing.
        /// </summary>
        [ImportExportColumnName("14 Other A")]
        [DisplayOrder(Order = 45)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 line 1")]
        [Required]
        [MaxLength(25)]
        string Other_a_ { get; set; }

        [ImportExportColumnName("14 Other amount A")]
        [DisplayOrder(Order = 46)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 line 1 Amt")]
        [Required]
        decimal? Other_amt_a_ { get; set; }

        [ImportExportColumnName("14 Other B")]
        [DisplayOrder(Order = 47)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 line 2")]
        [Required]
        [MaxLength(25)]
        string Other_b_ { get; set; }

        [ImportExportColumnName("14 Other amount B")]
        [DisplayOrder(Order = 48)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 line 2 Amt")]
        [Required]
        decimal? Other_amt_b_ { get; set; }

        [ImportExportColumnName("14 Other C")]
        [DisplayOrder(Order = 49)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 line 3")]
        [Required]
        [MaxLength(25)]
        string Other_c_ { get; set; }

        /// <summary>
        /// The amount for line c at 50 is the last box 14 field, and the first state block begins
        /// at 51.
        /// </summary>
        [ImportExportColumnName("14 Other amount C")]
        [DisplayOrder(Order = 50)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 line 3 Amt")]
        [Required]
        decimal? Other_amt_c_ { get; set; }
       

        /// <summary>
        /// This begins the first of two state and local blocks (DisplayOrder 51 to 58), each a
        /// filing flag followed by boxes 15 to 20 in order. The flag is a bool?, so a blank leaves
        /// it null. Unlike the box fields after it, the flag has no SbaPrintColumnName.
        /// </summary>
        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(Order = 51)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("You may enter up to two states per W-2 form. If we support the state, and you want us to file this first entry directly with the state, enter TRUE. If not, enter FALSE or leave this field blank. States supported include: DC, GA, IL, KS, MI, NC, ND, VA, VT, WI")]
        [Required]
        bool? State_filing_a_ { get; set; }

        /// <summary>
        /// The state code here is capped at 2 characters with ForceUppercase, which is tighter than
        /// the 25 allowed for the employer's and employee's own state fields. The example text ties
        /// it to the state ID in the next field.
        /// </summary>
        [ImportExportColumnName("15 State")]
        [DisplayOrder(Order = 52)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters. State Code is required if you are providing a Payer's State ID number.")]
        [SbaPrintColumnName("Box 15(1) state")]
        [Required]
        [ForceUppercase]
        [MaxLength(2)]
        string StatePayers_state_a1_ { get; set; }

        /// <summary>
        /// The employer's state ID for the first block has MaxLength 20, matching the 20 stated in
        /// its example text. The "(1)" in the print label marks the first block, and the second
        /// block uses "(2)" with the same box numbers.
        /// </summary>
        [ImportExportColumnName("15 Employer’s state ID number")]
        [DisplayOrder(Order = 53)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 15(1) ID Number")]
        [Required]
        [MaxLength(20)]
        string Employers_state_ID_no_a_ { get; set; }

        /// <summary>
        /// State wages (box 16) open the block's amounts; boxes 16 to 19 are decimal? values like
        /// boxes 1 to 11, with no length attribute.
        /// </summary>
        [ImportExportColumnName("16 State wages, tips, etc.")]
        [DisplayOrder(Order = 54)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 16(1) amt")]
        [Required]
        decimal? State_wages_tips_a_ { get; set; }

        [ImportExportColumnName("17 State income tax")]
        [DisplayOrder(Order = 55)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 17(1) amt")]
        [Required]
        decimal? State_income_tax_a_ { get; set; }

        /// <summary>
        /// Local wages and tax (boxes 18 and 19) live in the same block as the state figures, so
        /// each block pairs one state with one locality.
        /// </summary>
        [ImportExportColumnName("18 Local wages, tips, etc.")]
        [DisplayOrder(Order = 56)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 18(1) amt")]
        [Required]
        decimal? Local_wages_tips_a_ { get; set; }

        [ImportExportColumnName("19 Local income tax")]
        [DisplayOrder(Order = 57)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 19(1) amt")]
        [Required]
        decimal? Local_income_tax_a_ { get; set; }

        /// <summary>
        /// The locality name, with MaxLength 15, ends the first block at DisplayOrder 58.
        /// </summary>
        [ImportExportColumnName("20 Locality name")]
        [DisplayOrder(Order = 58)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 20(1) locality")]
        [Required]
        [MaxLength(15)]
        string Locality_name_a_ { get; set; }

        /// <summary>
        /// The second block (DisplayOrder 59 to 66) repeats the first field for field, with names
        /// ending in _b_ (state code _b1_) instead of _a_ (_a1_). Its column headers are the same
        /// text as the first block's, so a header alone does not tell which block a column belongs
        /// to. The property name, the DisplayOrder and the "(2)" in print labels do.
        /// </summary>
        [ImportExportColumnName("File directly with state")]
        [DisplayOrder(Order = 59)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("You may enter up to two states per W-2 form. If we support the state, and you want us to file this second entry directly with the state, enter TRUE. If not, enter FALSE or leave this field blank. States supported include: DC, GA, IL, KS, MI, NC, ND, VA, VT, WI")]
        [Required]
        bool? State_filing_b_ { get; set; }

        /// <summary>
        /// The second-block state code keeps the first block's limits: 2 characters, uppercase and
        /// Required.
        /// </summary>
        [ImportExportColumnName("15 State")]
        [DisplayOrder(Order = 60)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("State Code must contain only 2 alpha characters. State Code is required if you are providing a Payer's State ID number.")]
        [SbaPrintColumnName("Box 15(2) state")]
        [Required]
        [ForceUppercase]
        [MaxLength(2)]
        string StatePayers_state_b1_ { get; set; }

        /// <summary>
        /// The second-block employer state ID also has MaxLength 20, like its first-block
        /// counterpart.
        /// </summary>
        [ImportExportColumnName("15 Employer’s state ID number")]
        [DisplayOrder(Order = 61)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 15(2) ID number")]
        [Required]
        [MaxLength(20)]
        string Employers_state_ID_no_b_ { get; set; }

        [ImportExportColumnName("16 State wages, tips, etc.")]
        [DisplayOrder(Order = 62)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 16(2) amt")]
        [Required]
        decimal? State_wages_tips_b_ { get; set; }

        [ImportExportColumnName("17 State income tax")]
        [DisplayOrder(Order = 63)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 17(2) amt")]
        [Required]
        decimal? State_income_tax_b_ { get; set; }

        [ImportExportColumnName("18 Local wages, tips, etc.")]
        [DisplayOrder(Order = 64)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 18(2) amt")]
        [Required]
        decimal? Local_wages_tips_b_ { get; set; }

        [ImportExportColumnName("19 Local income tax")]
        [DisplayOrder(Order = 65)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 19(2) amt")]
        [Required]
        decimal? Local_income_tax_b_ { get; set; }

        /// <summary>
        /// The locality name for the second block, at DisplayOrder 66, closes the state and local
        /// fields.
        /// </summary>
        [ImportExportColumnName("20 Locality name")]
        [DisplayOrder(Order = 66)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 20(2) locality")]
        [Required]
        [MaxLength(15)]
        string Locality_name_b_ { get; set; }

        /// <summary>
        /// Kind of payer is a code string with ForceUppercase but, unlike the box 12 codes, no
        /// MaxLength. The allowed letters A, H, M, Q, X, F and R appear only in the example text.
        /// </summary>
        [ImportExportColumnName("Kind of payer")]
        [DisplayOrder(Order = 67)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter only the alpha character of the code: A = 943 (Agricultural) H = Household Payer's M = Military Q = Medicare Government Emp. X = Railroad (CT-1) F = 944 (Annual) R = 941 (Regular)")]
        [Required]
        [ForceUppercase]
        string Kind_of_Payer_ { get; set; }
        /// <summary>
        /// Kind of employer is likewise an uppercase-forced code with no length limit, and its
        /// letters F, S, T, Y and N are given in the example text. Like kind of payer and the flags
        /// after it, it has no print label.
        /// </summary>
        [ImportExportColumnName("Kind of employer")]
        [DisplayOrder(Order = 68)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter only the alpha character of the code: F = Federal govt. S = State/local non-501c T = 501c non-govt Y = State/local 501c N = None Apply")]
        [Required]
        [ForceUppercase]
        string Kind_of_Employer_ { get; set; }
        /// <summary>
        /// Terminating business is a bool? checkbox like those in box 13, with no print label. Its
        /// example text again treats a blank as FALSE.
        /// </summary>
        [ImportExportColumnName("Terminating Business")]
        [DisplayOrder(Order = 69)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("Enter TRUE to check the box. Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [Required]
        bool? Terminating_Business_ { get; set; }
        /// <summary>
        /// If Void is checked or 1(Void), then it must be a Void form, nothing else but Void.
        /// </summary>
        [ImportExportColumnName("Void")]
        [DisplayOrder(Order = 70)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("")]
        bool? Void_ { get; set; }

        #region Constructed

        /// <summary>
        /// Both properties in this region declare only a getter, so nothing can assign them through
        /// this interface, and each implementing class must supply the value. The employer line is
        /// Required and the employee line is not, though both cities are Required. The MaxLength of
        /// 60 equals the city limit alone, while the city, state and ZIP limits sum to 60 + 25 + 15
        /// = 100.
        /// </summary>
        [ImportExportColumnName("Employers City State Zip")]
        [DisplayOrder(Order = 71)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(60)]
        string Employers_City_State_Zip_
        {get;}

        /// <summary>
        /// The employee counterpart takes DisplayOrder 72, the last position. It differs from the
        /// employer line only in header, order and the absent Required.
        /// </summary>
        [ImportExportColumnName("Employees City State Zip")]
        [DisplayOrder(Order = 72)]
        [PrintOrder(Order = 0)]
        [ImportExportExampleData("")]
        [MaxLength(60)]
        string Employees_City_State_Zip_
        { get; }

        #endregion
    }
}
