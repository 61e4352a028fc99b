/*
 * Declares the data contract for one W-2C correction record for tax year 2022. It covers employer
 * identity and address, employee identity and address, the previously reported and corrected value
 * for each box, and a last group of name, SSN and year fields. Each property carries attributes
 * for its import/export heading, guidance text, display position, print column where one exists,
 * and constraints such as Required, MaxLength and ForceUppercase. DisplayOrder runs without a gap
 * from 0 on the first employer field to 117 on the last property. Previous/corrected values sit in
 * adjacent pairs, previous first.
 */
using FireFormCode;

namespace DorbeVo.Forms2022
{

    /// <summary>
    /// FormYear(2022) here matches DefaultValue("2022") on Tax_year_ further down, so moving this
    /// contract to another year means changing both places. The DisplayOrder(33) on the interface
    /// is separate from the 0–117 sequence that orders its properties. Through IId, every
    /// implementer also exposes that base interface's members alongside the W-2C fields.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("W-2C")]
    [ImportExportTitle("W-2C")]
    [DisplayOrder(33)]
    public interface IW_2C : IId
    {
        #region State filing code list
        /// <summary>
        /// Returns the state filing codes as a List&lt;string&gt;. It is the only method in the
        /// interface and the only member without attributes, so it has no heading, display
        /// position, print column or length rule. Implementers decide how the list is built.
        /// </summary>
        System.Collections.Generic.List<string> StateFilingList();
        #endregion State filing code list

        #region Employer Column Names

        /// <summary>
        /// Opens the employer block, DisplayOrder 0 through 9. Each of its ten properties carries
        /// an IPayer key, and the employee block uses IRecipient keys the same way. MaxLength(11)
        /// holds the formatted EIN from the guidance text: XX-XXXXXXX is nine digits plus one
        /// hyphen, 10 characters, one under the limit. Unformatted nine digits also fit.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Employer identification number (EIN)")]
        [DisplayOrder(0), PrintOrder(0)]
        [ImportExportExampleData("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
        [SbaPrintColumnName("P-EIN-Box b")]
        [Required, MaxLength(11)]
        string Employers_FED_EIN_ { get; set; }

        /// <summary>
        /// MaxLength(250) is the only length the attributes set. The 1 to 40 character range
        /// appears only in the guidance string, so tightening the limit means changing the
        /// MaxLength value, not the text.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Employer's name")]
        [DisplayOrder(1), PrintOrder(0)]
        [ImportExportExampleData("Employer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Name 1-Box a 1")]
        [Required, MaxLength(250)]
        string Employers_name_ { get; set; }

        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(2), PrintOrder(0)]
        [ImportExportExampleData("Employer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 1-Box a 3")]
        [Required, MaxLength(250)]
        string Employers_address1_ { get; set; }

        /// <summary>
        /// Optional: unlike the other address parts in this block, it has only a MaxLength and no
        /// Required. Blank second address lines can pass the attribute constraints here.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(3), PrintOrder(0)]
        [ImportExportExampleData("Employer's Address 2 may  contain between 1 and 40 characters.")]
        [SbaPrintColumnName("P-Addr Line 2 -Box a 4")]
        [MaxLength(250)]
        string Employers_address2_ { get; set; }

        /// <summary>
        /// City allows 60 characters, less than the 250 used for name and street lines. The
        /// guidance text bars punctuation, but no attribute on this member restricts which
        /// characters appear.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("City")]
        [DisplayOrder(4), PrintOrder(0)]
        [ImportExportExampleData("Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("P-City")]
        [Required, MaxLength(60)]
        string Employers_city_ { get; set; }

        /// <summary>
        /// Employer state is a short code, like the other ForceUppercase members: both countries,
        /// both states, box 12 codes, box 15 states and the kind-of-payer and kind-of-employer
        /// codes. No name, address or free-text member has ForceUppercase. MaxLength(25) is far
        /// above the two letters the guidance asks for.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State")]
        [DisplayOrder(5), PrintOrder(0)]
        [ImportExportExampleData("Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("P-State")]
        [Required, ForceUppercase, MaxLength(25)]
        string Employers_state_ { get; set; }

        /// <summary>
        /// MaxLength(15) covers both ZIP forms in the guidance text. Five digits is 5 characters,
        /// and a nine-digit code with a hyphen after the fifth digit is 10.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP code")]
        [DisplayOrder(6), PrintOrder(0)]
        [ImportExportExampleData("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("P-Zip")]
        [Required, MaxLength(15)]
        string Employers_code_ { get; set; }

        /// <summary>
        /// Country is Required, but unlike the other required employer address fields it has no
        /// SbaPrintColumnName. The guidance expects the single value US here, while the employee
        /// country below takes any two-letter code.
        /// </summary>
        [IPayer("Country ")]
        [ImportExportColumnName("Country ")]
        [DisplayOrder(7), PrintOrder(0)]
        [ImportExportExampleData("Employer's Country code must be US. Please enter US in the field below.")]
        [Required, ForceUppercase, MaxLength(100)]
        string Employers_country_ { get; set; }

        /// <summary>
        /// Required for the employer, while the employee phone further down is optional. Ten digits
        /// with the two hyphens the guidance mentions come to 12 characters, inside MaxLength(25).
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(8), PrintOrder(0)]
        [ImportExportExampleData("Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("P-Phone")]
        [Required, MaxLength(25)]
        string Employers_phone_ { get; set; }

        /// <summary>
        /// Last employer member, at DisplayOrder 9. It is optional and has no print column. The
        /// employee block continues the sequence at 10, so inserting an employer field means
        /// renumbering every later DisplayOrder.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(9), PrintOrder(0)]
        [ImportExportExampleData("If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [MaxLength(250)]
        string Employers_email_ { get; set; }
        #endregion Employer Column Names

        #region Employee Column Names
        /// <summary>
        /// Starts the employee block, DisplayOrder 10 through 22. The SSN form XXX-XX-XXXX is nine
        /// digits plus two hyphens, exactly 11 characters, so MaxLength(11) leaves no room for
        /// extra separators or spaces. Employees_prev_SSN_ in the last group uses the same limit.
        /// </summary>
        [IRecipient("TinNumber")]
        [ImportExportColumnName("Employee’s  correct social security number")]
        [DisplayOrder(10), PrintOrder(0)]
        [ImportExportExampleData("Employee's Social Security Number (SSN) must be 9 numeric digits as XXX-XX-XXXX.")]
        [SbaPrintColumnName("Box d - R Correct SSN")]
        [Required, MaxLength(11)]
        string Employees_SSN_ { get; set; }

        /// <summary>
        /// Required, with the same MaxLength(250) as the employer name. The 40-character range and
        /// allowed character set are stated only in the guidance text. Whether a name is valid is
        /// reported after import, as that text says, not by any attribute here.
        /// </summary>
        [IRecipient("FirstName")]
        [ImportExportColumnName("Employee's first name")]
        [DisplayOrder(11), PrintOrder(0)]
        [ImportExportExampleData("Employee's First Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data.")]
        [SbaPrintColumnName("Box h EmpE 1st Name/Initial")]
        [Required, MaxLength(250)]
        string Employees_first_ { get; set; }

        /// <summary>
        /// Required, with MaxLength(250) and no print column, though the guidance speaks of a
        /// single letter. Prev_Initiat_ in the last group carries the same MaxLength but no
        /// Required.
        /// </summary>
        [IRecipient("MiddleName")]
        [ImportExportColumnName("Employee's  middle initial")]
        [DisplayOrder(12), PrintOrder(0)]
        [ImportExportExampleData("Employee's Middle Initial must contain 1 alpha character.")]
        [Required, MaxLength(250)]
        string Initiat_ { get; set; }

        /// <summary>
        /// Last name is Required and has a print column, "Box h EmpE Last Name", which shares box h
        /// with the first name above. The guidance allows a single-name company employee to be
        /// entered here.
        /// </summary>
        [IRecipient("LastName")]
        [ImportExportColumnName("Employee's last name")]
        [DisplayOrder(13), PrintOrder(0)]
        [ImportExportExampleData("Employee's Last Name must be between 1 to 40 characters and may only contain letters A-Z, numbers 0-9, hyphens, apostrophes, period, comma, and ampersand. If an invalid character is entered, there will be an error shown after you import your data. If the employee is a company and only has one name, you can enter it in this field and leave Employee's First Name blank.")]
        [SbaPrintColumnName("Box h EmpE Last Name")]
        [Required, MaxLength(250)]
        string Employees_last_ { get; set; }

        /// <summary>
        /// MaxLength(25), while the guidance text gives 4 characters. Prev_suff_ in the last group
        /// has the same 25-character limit and, unlike this member, no Required.
        /// </summary>
        [IRecipient("Suffix")]
        [ImportExportColumnName("Employee's suffix")]
        [DisplayOrder(14), PrintOrder(0)]
        [ImportExportExampleData("Employee's Suffix must contain maximum 4 characters. It may only contain A-Z, 0-9, hyphens (-), apostrophes ('), ampersand (&), period (.) and comma (,).")]
        [Required, MaxLength(25)]
        string Suff_ { get; set; }

        [IRecipient("StreetAddress1")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(15), PrintOrder(0)]
        [ImportExportExampleData("Employee's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 1")]
        [Required, MaxLength(250)]
        string Employees_address1_ { get; set; }

        [IRecipient("StreetAddress2 ")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(16), PrintOrder(0)]
        [ImportExportExampleData("Employee's Address 2 may contain between 1 and 40 characters.")]
        [SbaPrintColumnName("R-Addr line 2")]
        [MaxLength(250)]
        string Employees_address2_ { get; set; }

        /// <summary>
        /// Same 60-character limit and character rule in the guidance as the employer city. The
        /// print column "R-City" mirrors the employer's "P-City".
        /// </summary>
        [IRecipient("City")]
        [ImportExportColumnName("City")]
        [DisplayOrder(17), PrintOrder(0)]
        [ImportExportExampleData("Employee's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("R-City")]
        [Required, MaxLength(60)]
        string Employees_city_ { get; set; }

        /// <summary>
        /// Required and ForceUppercase with MaxLength(25), identical in constraints to the employer
        /// state. The guidance points to the state code list for valid values.
        /// </summary>
        [IRecipient("State")]
        [ImportExportColumnName("State")]
        [DisplayOrder(18), PrintOrder(0)]
        [ImportExportExampleData("Employee's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("R-State")]
        [Required, ForceUppercase, MaxLength(25)]
        string Employees_state_ { get; set; }

        /// <summary>
        /// ZIP with the same MaxLength(15) as the employer. The guidance also allows a foreign
        /// postal code here, which the employer field does not mention.
        /// </summary>
        [IRecipient("PostalCode ")]
        [ImportExportColumnName("ZIP code")]
        [DisplayOrder(19), PrintOrder(0)]
        [ImportExportExampleData("Employee's ZIp or Foreign Postal Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("R-Zip")]
        [Required, MaxLength(15)]
        string Employees_code_ { get; set; }

        /// <summary>
        /// Unlike the employer country, which expects US, this takes any two-letter country code
        /// from the guidance's list. It is Required and ForceUppercase, with a print column
        /// "R-Country".
        /// </summary>
        [IRecipient("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(20), PrintOrder(0)]
        [ImportExportExampleData("Employee's Country must contain only 2 alpha characters for a valid Country. Reference the Country Codes Tab for valid country codes.")]
        [SbaPrintColumnName("R-Country")]
        [Required, ForceUppercase, MaxLength(100)]
        string Employees_country_ { get; set; }

        /// <summary>
        /// Optional, unlike the employer phone. The 10-digit rule in the guidance applies only when
        /// a value is entered, and no Required attribute forces one.
        /// </summary>
        [IRecipient("PhoneNumber")]
        [ImportExportColumnName("Telephone no.")]
        [DisplayOrder(21), PrintOrder(0)]
        [ImportExportExampleData("If entered, Employee's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [MaxLength(25)]
        string Employees_phone_ { get; set; }

        /// <summary>
        /// Optional with no print column. It closes the employee block at DisplayOrder 22, and the
        /// box fields resume at 23.
        /// </summary>
        [IRecipient("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(22), PrintOrder(0)]
        [ImportExportExampleData("If an employee  email address is provided, we will email the employee for consent for electronic delivery of tax forms should you choose that service option. If the employee consents, they will get immediate access to their tax form(s) online and a paper copy will not be mailed.")]
        [MaxLength(250)]
        string Employees_email_ { get; set; }
        #endregion Employee Column Names

        #region W-2C Specific Column Names
        /// <summary>
        /// Starts the box fields at DisplayOrder 23. Every box value comes as a Prev member
        /// followed by a Corr member. In boxes 1 to 11 the Prev side takes the odd number and Corr
        /// the next even one: box 1 is 23/24 and box 11 is 41/42. Amounts are decimal?, so an
        /// absent amount stays distinct from 0.00. No amount carries a MaxLength, so the
        /// 11-character limit appears only in the guidance text.
        /// </summary>
        [ImportExportColumnName("1. Previously Reported Wages, tips, other compensation")]
        [DisplayOrder(23), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 1 Amt Prev")]
        [Required]
        decimal? Wages_tips_prev_ { get; set; }

        /// <summary>
        /// Corrected counterpart of box 1. Its print column "Box 1 Amt Corr" differs from the
        /// previous value's "Box 1 Amt Prev" only in the final word, the naming pattern the later
        /// boxes follow.
        /// </summary>
        [ImportExportColumnName("1. Correct Information Wages, tips, other compensation")]
        [DisplayOrder(24), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 1 Amt Corr")]
        [Required]
        decimal? Wages_tips_corr_ { get; set; }

        /// <summary>
        /// Box 2 pair, DisplayOrder 25/26. It is declared like box 1: Required decimal? with the
        /// same 11-character guidance.
        /// </summary>
        [ImportExportColumnName("2. Previously Reported Federal income tax withheld")]
        [DisplayOrder(25), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 2 Amt Prev")]
        [Required]
        decimal? Federal_tax_withheld_prev_ { get; set; }

        [ImportExportColumnName("2. Correct Information Federal income tax withheld")]
        [DisplayOrder(26), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 2 Amt Corr")]
        [Required]
        decimal? Federal_tax_withheld_corr_ { get; set; }

        /// <summary>
        /// Box 3 previous value. Its heading text has two spaces after "3." where the corrected
        /// heading has one. The DisplayOrder pair is 27/28.
        /// </summary>
        [ImportExportColumnName("3.  Previously Reported Social security wages")]
        [DisplayOrder(27), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 3 Amt Prev")]
        [Required]
        decimal? Social_security_wages_prev_ { get; set; }

        [ImportExportColumnName("3. Correct Information Social security wages")]
        [DisplayOrder(28), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 3 Amt Corr")]
        [Required]
        decimal? Social_security_wages_corr_ { get; set; }

        /// <summary>
        /// Box 4 pair, DisplayOrder 29/30. The member names end in _withheld_prev_ and
        /// _withheld_corr_, the suffix rule used for every box amount through box 11.
        /// </summary>
        [ImportExportColumnName("4. Previously Reported Social security tax withheld")]
        [DisplayOrder(29), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 4 Amt Prev")]
        [Required]
        decimal? Social_security_withheld_prev_ { get; set; }

        [ImportExportColumnName("4. Correct Information Social security tax withheld")]
        [DisplayOrder(30), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 4 Amt Corr")]
        [Required]
        decimal? Social_security_withheld_corr_ { get; set; }

        /// <summary>
        /// Box 5 pair, DisplayOrder 31/32. Medicare wages are stored separately from box 3 social
        /// security wages, with no link between the members.
        /// </summary>
        [ImportExportColumnName("5. Previously Reported Medicare wages and tips")]
        [DisplayOrder(31), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 5 Amt Prev")]
        [Required]
        decimal? Medicare_wages_prev_ { get; set; }

        [ImportExportColumnName("5. Correct Information Medicare wages and tips")]
        [DisplayOrder(32), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 5 Amt Corr")]
        [Required]
        decimal? Medicare_wages_corr_ { get; set; }

        /// <summary>
        /// Box 6 pair, DisplayOrder 33/34. Same Required decimal? shape as the other box amounts.
        /// </summary>
        [ImportExportColumnName("6. Previously Reported Medicare tax withheld")]
        [DisplayOrder(33), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 6 Amt Prev")]
        [Required]
        decimal? Medicare_tax_withheld_prev_ { get; set; }

        [ImportExportColumnName("6. Correct Information Medicare tax withheld")]
        [DisplayOrder(34), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 6 Amt Corr")]
        [Required]
        decimal? Medicare_tax_withheld_corr_ { get; set; }

        /// <summary>
        /// Box 7 pair, DisplayOrder 35/36. Its print columns follow the "Box N Amt Prev/Corr"
        /// pattern.
        /// </summary>
        [ImportExportColumnName("7. Previously Reported Social security tips")]
        [DisplayOrder(35), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 7 Amt Prev")]
        [Required]
        decimal? Social_security_tips_prev_ { get; set; }

        [ImportExportColumnName("7. Correct Information Social security tips")]
        [DisplayOrder(36), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 7 Amt Corr")]
        [Required]
        decimal? Social_security_tips_corr_ { get; set; }

        /// <summary>
        /// Box 8 pair, DisplayOrder 37/38. The next member is box 10, so no box 9 members exist,
        /// and DisplayOrder still steps straight from 38 to 39 without a gap.
        /// </summary>
        [ImportExportColumnName("8. Previously Reported Allocated tips")]
        [DisplayOrder(37), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 8 Amt Prev")]
        [Required]
        decimal? Allocated_tips_prev_ { get; set; }

        [ImportExportColumnName("8. Correct Information Allocated tips")]
        [DisplayOrder(38), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 8 Amt Corr")]
        [Required]
        decimal? Allocated_tips_corr_ { get; set; }

        /// <summary>
        /// Box 10 pair, DisplayOrder 39/40. Its headings and print columns name box 10 directly, so
        /// the missing box number leaves no hole in the ordering.
        /// </summary>
        [ImportExportColumnName("10. Previously Reported Dependent care benefits")]
        [DisplayOrder(39), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 10 Amt Prev")]
        [Required]
        decimal? Dependent_care_prev_ { get; set; }

        [ImportExportColumnName("10. Correct Information Dependent care benefits")]
        [DisplayOrder(40), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 10 Amt Corr")]
        [Required]
        decimal? Dependent_care_corr_ { get; set; }

        /// <summary>
        /// Box 11 pair, DisplayOrder 41/42, the last single-amount box before the coded box 12
        /// groups.
        /// </summary>
        [ImportExportColumnName("11. Previously Reported Nonqualified plans")]
        [DisplayOrder(41), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 11 Amt Prev")]
        [Required]
        decimal? Nonqualified_457_prev_ { get; set; }

        [ImportExportColumnName("11. Correct Information Nonqualified plans")]
        [DisplayOrder(42), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 11 Amt Corr")]
        [Required]
        decimal? Nonqualified_457_corr_ { get; set; }

        /// <summary>
        /// Each box 12 letter has four members in this order: code prev, code corr, amount prev,
        /// amount corr. So 12a uses 43–46, 12b 47–50, 12c 51–54 and 12d 55–58. The longest code in
        /// the guidance list is two letters, such as AA, well inside MaxLength(25). The code
        /// members put the letter before prev/corr, as in _12_code_a_prev_, which matters when
        /// searching by name.
        /// </summary>
        [ImportExportColumnName("12a. Previously Reported Code A")]
        [DisplayOrder(43), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12a Code Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_a_prev_ { get; set; }

        /// <summary>
        /// Corrected code for 12a. Both code members are Required and ForceUppercase, while the
        /// matching amounts are decimal? with no uppercase rule.
        /// </summary>
        [ImportExportColumnName("12a. Correct Information Code A")]
        [DisplayOrder(44), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12a Code Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_a_corr_ { get; set; }

        /// <summary>
        /// Amount members reverse the code naming: prev/corr comes before the letter, as in
        /// _12_prev_amt_a_. So a search for "_a_prev_" finds the code but not this amount.
        /// </summary>
        [ImportExportColumnName("12a. Previously Reported Amount A")]
        [DisplayOrder(45), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12a Amt Prev")]
        [Required]
        decimal? _12_prev_amt_a_ { get; set; }

        [ImportExportColumnName("12a. Correct Information Amount A")]
        [DisplayOrder(46), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12a Amt Corr")]
        [Required]
        decimal? _12_corr_amt_a_ { get; set; }

        /// <summary>
        /// 12b repeats the 12a layout exactly, four members starting at DisplayOrder 47. Adding a
        /// fifth letter would push every later DisplayOrder up by four.
        /// </summary>
        [ImportExportColumnName("12b. Previously Reported Code B")]
        [DisplayOrder(47), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12b Code Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_b_prev_ { get; set; }

        [ImportExportColumnName("12b. Correct Information Code B")]
        [DisplayOrder(48), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12b Code Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_b_corr_ { get; set; }

        [ImportExportColumnName("12b. Previously Reported Amount B")]
        [DisplayOrder(49), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12b Amt Prev")]
        [Required]
        decimal? _12_prev_amt_b_ { get; set; }

        [ImportExportColumnName("12b. Correct Information Amount B")]
        [DisplayOrder(50), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12b Amt Corr")]
        [Required]
        decimal? _12_corr_amt_b_ { get; set; }

        /// <summary>
        /// 12c group, DisplayOrder 51–54, same attributes as 12a and 12b.
        /// </summary>
        [ImportExportColumnName("12c. Previously Reported Code C")]
        [DisplayOrder(51), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12c Code Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_c_prev_ { get; set; }

        [ImportExportColumnName("12c. Correct Information Code C")]
        [DisplayOrder(52), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12c Code Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_c_corr_ { get; set; }

        [ImportExportColumnName("12c. Previously Reported Amount C")]
        [DisplayOrder(53), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12c Amt Prev")]
        [Required]
        decimal? _12_prev_amt_c_ { get; set; }

        [ImportExportColumnName("12c. Correct Information Amount C")]
        [DisplayOrder(54), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12c Amt Corr")]
        [Required]
        decimal? _12_corr_amt_c_ { get; set; }

        /// <summary>
        /// 12d group, DisplayOrder 55–58, the last box 12 group. Box 13 follows at 59.
        /// </summary>
        [ImportExportColumnName("12d. Previously Reported Code D")]
        [DisplayOrder(55), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12d Code Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_d_prev_ { get; set; }

        [ImportExportColumnName("12d. Correct Information Code D")]
        [DisplayOrder(56), PrintOrder(0)]
        [ImportExportExampleData("Enter the alpha character of the code: A, B, C, D, E, F, G, H, J, K, L, M, N, P, Q, R, S, T, V, W, Y, Z, AA, BB, DD, EE, FF, GG, HH")]
        [SbaPrintColumnName("Box 12d Code Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string _12_code_d_corr_ { get; set; }

        [ImportExportColumnName("12d. Previously Reported Amount D")]
        [DisplayOrder(57), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12d Amt Prev")]
        [Required]
        decimal? _12_prev_amt_d_ { get; set; }

        [ImportExportColumnName("12d. Correct Information Amount D")]
        [DisplayOrder(58), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 12d Amt Corr")]
        [Required]
        decimal? _12_corr_amt_d_ { get; set; }

        /// <summary>
        /// Box 13 has three checkboxes, each as a previous/corrected bool? pair at 59/60, 61/62 and
        /// 63/64. The guidance says blank means FALSE, but the type itself keeps null apart from
        /// false. Code reading these values has to apply that rule itself.
        /// </summary>
        [ImportExportColumnName("13. Previously Reported Statutory employee")]
        [DisplayOrder(59), PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 1 Prev")]
        [Required]
        bool? Statutory_employee_prev_ { get; set; }

        [ImportExportColumnName("13. Correct Information Statutory employee")]
        [DisplayOrder(60), PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 1 Corr")]
        [Required]
        bool? Statutory_employee_corr_ { get; set; }

        /// <summary>
        /// Second box 13 checkbox; its print columns use "CB 2". The three checkboxes are told
        /// apart by the CB number, not by separate box numbers.
        /// </summary>
        [ImportExportColumnName("13. Previously Reported Retirement plan")]
        [DisplayOrder(61), PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 2 Prev")]
        [Required]
        bool? Retirement_plan_prev_ { get; set; }

        [ImportExportColumnName("13. Correct Information Retirement plan")]
        [DisplayOrder(62), PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 2 Corr")]
        [Required]
        bool? Retirement_plan_corr_ { get; set; }

        /// <summary>
        /// Third box 13 checkbox, "CB 3". It ends box 13 at DisplayOrder 64.
        /// </summary>
        [ImportExportColumnName("13. Previously Reported Third-party sick pay")]
        [DisplayOrder(63), PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 3 Prev")]
        [Required]
        bool? Thirdparty_sick_pay_prev_ { get; set; }

        [ImportExportColumnName("13. Correct Information Third-party sick pay")]
        [DisplayOrder(64), PrintOrder(0)]
        [ImportExportExampleData("Enter TRUE to check the box.  Enter FALSE to leave the box unchecked. Blank = FALSE.")]
        [SbaPrintColumnName("Box 13 CB 3 Corr")]
        [Required]
        bool? Thirdparty_sick_pay_corr_ { get; set; }

        /// <summary>
        /// Box 14 has three lines, A, B and C. Each line is text prev, text corr, amount prev,
        /// amount corr, so line A spans 65–68, B 69–72 and C 73–76. Text members use Other_prev_x_
        /// and Other_corr_x_, and amounts use Other_amt_prev_x_ and Other_amt_corr_x_. Text is
        /// capped by MaxLength(25), while the guidance gives 16.
        /// </summary>
        [ImportExportColumnName("14. Previously Reported Other A")]
        [DisplayOrder(65), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 line 1 Prev")]
        [Required, MaxLength(25)]
        string Other_prev_a_ { get; set; }

        [ImportExportColumnName("14. Correct Information Other A")]
        [DisplayOrder(66), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 Line 1 Corr")]
        [Required, MaxLength(25)]
        string Other_corr_a_ { get; set; }

        [ImportExportColumnName("14. Previously Reported Other amount A")]
        [DisplayOrder(67), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 line 1 Amt Prev")]
        [Required]
        decimal? Other_amt_prev_a_ { get; set; }

        [ImportExportColumnName("14. Correct Information Other amount A")]
        [DisplayOrder(68), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 Line 1 Amt Corr")]
        [Required]
        decimal? Other_amt_corr_a_ { get; set; }

        [ImportExportColumnName("14. Previously Reported Other B")]
        [DisplayOrder(69), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 line 2 Prev")]
        [Required, MaxLength(25)]
        string Other_prev_b_ { get; set; }

        [ImportExportColumnName("14. Correct Information Other B")]
        [DisplayOrder(70), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 Line 2 Corr")]
        [Required, MaxLength(25)]
        string Other_corr_b_ { get; set; }

        [ImportExportColumnName("14. Previously Reported Other amount B")]
        [DisplayOrder(71), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 line 2 Amt Prev")]
        [Required]
        decimal? Other_amt_prev_b_ { get; set; }

        [ImportExportColumnName("14. Correct Information Other amount B")]
        [DisplayOrder(72), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 Line 2 Amt Corr")]
        [Required]
        decimal? Other_amt_corr_b_ { get; set; }

        [ImportExportColumnName("14. Previously Reported Other C")]
        [DisplayOrder(73), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 line 3 Prev")]
        [Required, MaxLength(25)]
        string Other_prev_c_ { get; set; }

        [ImportExportColumnName("14. Correct Information Other C")]
        [DisplayOrder(74), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha numeric characters allowed is 16.")]
        [SbaPrintColumnName("Box 14 Line 3 Corr")]
        [Required, MaxLength(25)]
        string Other_corr_c_ { get; set; }

        [ImportExportColumnName("14. Previously Reported Other amount C")]
        [DisplayOrder(75), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 line 3 Amt Prev")]
        [Required]
        decimal? Other_amt_prev_c_ { get; set; }

        [ImportExportColumnName("14. Correct Information Other amount C")]
        [DisplayOrder(76), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 14 Line 3 Amt Corr")]
        [Required]
        decimal? Other_amt_corr_c_ { get; set; }

        /// <summary>
        /// Boxes 15 to 20 appear twice. Members ending in _a_ hold the first state/local set at
        /// DisplayOrder 77–90 with print columns marked (1). Members ending in _b_ hold the second
        /// set at 91–104 with (2). The ImportExportColumnName and guidance strings are identical
        /// between the two sets, so only the member name, DisplayOrder and print column tell a
        /// heading's first use from its second.
        /// </summary>
        [ImportExportColumnName("15. Previously Reported State")]
        [DisplayOrder(77), PrintOrder(0)]
        [ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
        [SbaPrintColumnName("Box 15(1) ST Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string State_prev_a_ { get; set; }

        [ImportExportColumnName("15. Correct Information State")]
        [DisplayOrder(78), PrintOrder(0)]
        [ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
        [SbaPrintColumnName("Box 15(1) ST Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string State_corr_a_ { get; set; }

        /// <summary>
        /// State ID pair for the first set. MaxLength(15) is a separate figure from the 20 in the
        /// guidance text; each must be changed on its own.
        /// </summary>
        [ImportExportColumnName("15. Previously Reported Employer’s state ID number")]
        [DisplayOrder(79), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 15(1) ID# Prev")]
        [Required, MaxLength(15)]
        string Employers_state_ID_prev_no_a_ { get; set; }

        [ImportExportColumnName("15. Correct Information Employer’s state ID number")]
        [DisplayOrder(80), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 15(1) ID# Corr")]
        [Required, MaxLength(15)]
        string Employers_state_ID_corr_no_a_ { get; set; }

        /// <summary>
        /// Box 16 in the first set, DisplayOrder 81/82, decimal? with no MaxLength, like the
        /// federal amounts.
        /// </summary>
        [ImportExportColumnName("16. Previously Reported State wages, tips, etc.")]
        [DisplayOrder(81), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 16(1) Amt Prev")]
        [Required]
        decimal? State_wages_tips_prev_a_ { get; set; }

        [ImportExportColumnName("16. Correct Information State wages, tips, etc.")]
        [DisplayOrder(82), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 16(1) Amt Corr")]
        [Required]
        decimal? State_wages_tips_corr_a_ { get; set; }

        /// <summary>
        /// Box 17 in the first set, DisplayOrder 83/84.
        /// </summary>
        [ImportExportColumnName("17. Previously Reported State income tax")]
        [DisplayOrder(83), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 17(1) Amt Prev")]
        [Required]
        decimal? State_income_tax_prev_a_ { get; set; }

        [ImportExportColumnName("17. Correct Information State income tax")]
        [DisplayOrder(84), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 17(1) Amt Corr")]
        [Required]
        decimal? State_income_tax_corr_a_ { get; set; }

        /// <summary>
        /// Box 18 local wages in the first set, DisplayOrder 85/86.
        /// </summary>
        [ImportExportColumnName("18. Previously Reported Local wages, tips, etc.")]
        [DisplayOrder(85), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 18(1) Amt Prev")]
        [Required]
        decimal? Local_wages_tips_prev_a_ { get; set; }

        [ImportExportColumnName("18. Correct Information Local wages, tips, etc.")]
        [DisplayOrder(86), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 18(1) Amt Corr")]
        [Required]
        decimal? Local_wages_tips_corr_a_ { get; set; }

        /// <summary>
        /// Box 19 local tax in the first set, DisplayOrder 87/88.
        /// </summary>
        [ImportExportColumnName("19. Previously Reported Local income tax")]
        [DisplayOrder(87), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 19(1) Amt Prev")]
        [Required]
        decimal? Local_income_tax_prev_a_ { get; set; }

        [ImportExportColumnName("19. Correct Information Local income tax")]
        [DisplayOrder(88), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 19(1) Amt Corr")]
        [Required]
        decimal? Local_income_tax_corr_a_ { get; set; }

        /// <summary>
        /// Locality name ends the first set at DisplayOrder 89/90. It is text with MaxLength(15),
        /// against a 7-character figure in the guidance.
        /// </summary>
        [ImportExportColumnName("20. Previously Reported Locality name")]
        [DisplayOrder(89), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 20(1) Text Prev")]
        [Required, MaxLength(15)]
        string Locality_name_prev_a_ { get; set; }

        [ImportExportColumnName("20. Correct Information Locality name")]
        [DisplayOrder(90), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 20(1) Text Corr")]
        [Required, MaxLength(15)]
        string Locality_name_corr_a_ { get; set; }

        /// <summary>
        /// The second state/local set begins. It matches the first member for member, 14 members in
        /// the same order, so its DisplayOrder is the first set's plus 14, with 77 becoming 91.
        /// </summary>
        [ImportExportColumnName("15. Previously Reported State")]
        [DisplayOrder(91), PrintOrder(0)]
        [ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
        [SbaPrintColumnName("Box 15(2) ST Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string State_prev_b_ { get; set; }

        [ImportExportColumnName("15. Correct Information State")]
        [DisplayOrder(92), PrintOrder(0)]
        [ImportExportExampleData("State Code  must contain only 2 alpha characters.  State Code is required if you are providing a Payer's State ID number.")]
        [SbaPrintColumnName("Box 15(2) ST Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string State_corr_b_ { get; set; }

        /// <summary>
        /// State ID pair for the second set, the same MaxLength(15) as the first.
        /// </summary>
        [ImportExportColumnName("15. Previously Reported Employer’s state ID number")]
        [DisplayOrder(93), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 15(2) ID# Prev")]
        [Required, MaxLength(15)]
        string Employers_state_ID_prev_no_b_ { get; set; }

        [ImportExportColumnName("15. Correct Information Employer’s state ID number")]
        [DisplayOrder(94), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha-numeric characters allowed is 20.")]
        [SbaPrintColumnName("Box 15(2) ID# Corr")]
        [Required, MaxLength(15)]
        string Employers_state_ID_corr_no_b_ { get; set; }

        /// <summary>
        /// Box 16 in the second set, DisplayOrder 95/96.
        /// </summary>
        [ImportExportColumnName("16. Previously Reported State wages, tips, etc.")]
        [DisplayOrder(95), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 16(2) Amt Prev")]
        [Required]
        decimal? State_wages_tips_prev_b_ { get; set; }

        [ImportExportColumnName("16. Correct Information State wages, tips, etc.")]
        [DisplayOrder(96), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 16(2) Amt Corr")]
        [Required]
        decimal? State_wages_tips_corr_b_ { get; set; }

        /// <summary>
        /// Box 17 in the second set, DisplayOrder 97/98.
        /// </summary>
        [ImportExportColumnName("17. Previously Reported State income tax")]
        [DisplayOrder(97), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 17(2) Amt Prev")]
        [Required]
        decimal? State_income_tax_prev_b_ { get; set; }

        [ImportExportColumnName("17. Correct Information State income tax")]
        [DisplayOrder(98), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 17(2) Amt Corr")]
        [Required]
        decimal? State_income_tax_corr_b_ { get; set; }

        /// <summary>
        /// Box 18 in the second set, DisplayOrder 99/100.
        /// </summary>
        [ImportExportColumnName("18. Previously Reported Local wages, tips, etc.")]
        [DisplayOrder(99), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 18(2) Amt Prev")]
        [Required]
        decimal? Local_wages_tips_prev_b_ { get; set; }

        [ImportExportColumnName("18. Correct Information Local wages, tips, etc.")]
        [DisplayOrder(100), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 18(2) Amt Corr")]
        [Required]
        decimal? Local_wages_tips_corr_b_ { get; set; }

        /// <summary>
        /// Box 19 in the second set, DisplayOrder 101/102.
        /// </summary>
        [ImportExportColumnName("19. Previously Reported Local income tax")]
        [DisplayOrder(101), PrintOrder(0)]
        [ImportExportExampleData("Maximum numeric characters allowed is 11.")]
        [SbaPrintColumnName("Box 19(2) Amt Prev")]
        [Required]
        decimal? Local_income_tax_prev_b_ { get; set; }

        [ImportExportColumnName("19. Correct Information Local income tax")]
        [DisplayOrder(102), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 19(2) Amt Corr")]
        [Required]
        decimal? Local_income_tax_corr_b_ { get; set; }

        /// <summary>
        /// Locality name for the second set, DisplayOrder 103/104, ending the repeated group.
        /// </summary>
        [ImportExportColumnName("20. Previously Reported Locality name")]
        [DisplayOrder(103), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 20(2) Text Prev")]
        [Required, MaxLength(15)]
        string Locality_name_prev_b_ { get; set; }

        [ImportExportColumnName("20. Correct Information Locality name")]
        [DisplayOrder(104), PrintOrder(0)]
        [ImportExportExampleData("Maximum alpha characters allowed is 7.")]
        [SbaPrintColumnName("Box 20(2) Text Corr")]
        [Required, MaxLength(15)]
        string Locality_name_corr_b_ { get; set; }

        /// <summary>
        /// Kind of payer is a single-letter code, a pair at DisplayOrder 105/106. It is Required
        /// and ForceUppercase with MaxLength(25). The letters and their meanings are listed only in
        /// the guidance text, and no attribute limits the member to those letters.
        /// </summary>
        [ImportExportColumnName(" Previously Reported Kind of payer")]
        [DisplayOrder(105), PrintOrder(0)]
        [ImportExportExampleData("Enter only the alpha character of the code: A = 943 (Agricultural) H = Household Payer's M = Military Q = Medicare Government Emp. X = Railroad (CT-1) F = 944 (Annual) R = 941 (Regular)")]
        [SbaPrintColumnName("Kind of payer - Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string Kind_of_Payer_Previous_ { get; set; }

        /// <summary>
        /// Corrected kind of payer. Its heading has no leading space, while the previous-value
        /// heading starts with one. The two headings differ by more than the Prev/Corr words.
        /// </summary>
        [ImportExportColumnName("Correct Information Kind of payer")]
        [DisplayOrder(106), PrintOrder(0)]
        [ImportExportExampleData("Enter only the alpha character of the code: A = 943 (Agricultural) H = Household Payer's M = Military Q = Medicare Government Emp. X = Railroad (CT-1) F = 944 (Annual) R = 941 (Regular)")]
        [SbaPrintColumnName("Kind of payer - Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string Kind_of_Payer_Corrected_ { get; set; }

        /// <summary>
        /// Kind of employer, the same single-letter, uppercase pattern as kind of payer, at
        /// DisplayOrder 107/108. The allowed letters come from the guidance text only.
        /// </summary>
        [ImportExportColumnName(" Previously Reported Kind of employer")]
        [DisplayOrder(107), PrintOrder(0)]
        [ImportExportExampleData("Enter only the alpha character of the code: F = Federal govt. S = State/local non-501c T = 501c non-govt Y = State/local 501c N = None Apply")]
        [SbaPrintColumnName("Kind of employer - Prev")]
        [Required, ForceUppercase, MaxLength(25)]
        string Kind_of_Employer_Previous_ { get; set; }

        [ImportExportColumnName("Correct Information Kind of employer")]
        [DisplayOrder(108), PrintOrder(0)]
        [ImportExportExampleData("Enter only the alpha character of the code: F = Federal govt. S = State/local non-501c T = 501c non-govt Y = State/local 501c N = None Apply")]
        [SbaPrintColumnName("Kind of employer - Corr")]
        [Required, ForceUppercase, MaxLength(25)]
        string Kind_of_Employer_Corrected_ { get; set; }

        /// <summary>
        /// Has only a getter, so through this interface the value can be read but never assigned,
        /// and any import cannot set it directly. The implementing type supplies it. Required and
        /// MaxLength(70) apply to whatever that implementation returns.
        /// </summary>
        [ImportExportColumnName("Employers City State Zip")]
        [DisplayOrder(109), PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(70)]
        string Employers_City_State_Zip_ { get; }

        /// <summary>
        /// The employee counterpart, also get-only with the same Required and MaxLength(70). It is
        /// the last member of the W-2C region at DisplayOrder 110.
        /// </summary>
        [ImportExportColumnName("Employees City State Zip")]
        [DisplayOrder(110), PrintOrder(0)]
        [ImportExportExampleData("")]
        [Required]
        [MaxLength(70)]
        string Employees_City_State_Zip_ { get; }

        #endregion W-2C Specific Column Names

        #region Collapsed Fields

        /// <summary>
        /// The last group continues DisplayOrder at 111 through 117. Tax_year_ is the only Required
        /// member in it, so the rest may be left empty. This member has no print column, unlike
        /// Employees_prev_name_ below.
        /// </summary>
        [ImportExportColumnName("Employees Prev Last")]
        [DisplayOrder(111), PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string Employees_prev_last_ { get; set; }

        /// <summary>
        /// Tax year is stored as a string, not a number. DefaultValue("2022") is four characters,
        /// exactly MaxLength(4), and matches FormYear(2022) on the interface.
        /// </summary>
        [ImportExportColumnName("Tax Year")]
        [DisplayOrder(112), PrintOrder(0)]
        [ImportExportExampleData("")]
        [SbaPrintColumnName("Box c-Year")]
        [Required, DefaultValue("2022"), MaxLength(4)]
        string Tax_year_ { get; set; }

        /// <summary>
        /// Optional, MaxLength(250), no print column. It mirrors Initiat_'s length, but Initiat_ is
        /// Required.
        /// </summary>
        [ImportExportColumnName("Prev Initiat")]
        [DisplayOrder(113), PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(250)]
        string Prev_Initiat_ { get; set; }

        /// <summary>
        /// Has the print column "Box g Prev EmpE Name", while the nearby previous last name,
        /// initial and suffix members have none. This is the only previous-name member tied to a
        /// printed box.
        /// </summary>
        [ImportExportColumnName("Employees Prev Name")]
        [DisplayOrder(114), PrintOrder(0)]
        [ImportExportExampleData("")]
        [SbaPrintColumnName("Box g Prev EmpE Name")]
        [MaxLength(250)]
        string Employees_prev_name_ { get; set; }

        /// <summary>
        /// The only property with neither Required nor MaxLength. As a bool? it can be true, false
        /// or null, and its print column is the box e checkbox.
        /// </summary>
        [ImportExportColumnName("Corrected Ssn")]
        [DisplayOrder(115), PrintOrder(0)]
        [ImportExportExampleData("")]
        [SbaPrintColumnName("Box e CB SSN or Name")]
        bool? Corrected_SSN_ { get; set; }

        /// <summary>
        /// Optional previous suffix with the same MaxLength(25) as Suff_. It has no print column.
        /// </summary>
        [ImportExportColumnName("Prev Suff")]
        [DisplayOrder(116), PrintOrder(0)]
        [ImportExportExampleData("")]
        [MaxLength(25)]
        string Prev_suff_ { get; set; }

        /// <summary>
        /// Previous SSN with the same MaxLength(11) as the corrected SSN: the XXX-XX-XXXX form is
        /// exactly 11 characters. Unlike Employees_SSN_ it is optional, and it prints to box f.
        /// </summary>
        [ImportExportColumnName("Employees Prev Ssn")]
        [DisplayOrder(117), PrintOrder(0)]
        [ImportExportExampleData("")]
        [SbaPrintColumnName("Box f Prev EmpE SSN")]
        [MaxLength(11)]
        string Employees_prev_SSN_ { get; set; }
        #endregion Collapsed Fields

    }
}
