using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.DataAnnotations;
using DorbeVo;

namespace DorbeVo.Forms2022
{
    /// <summary>
    /// Display orders on the members run from 1 to 163 with no gaps or repeats. Inserting a field
    /// means renumbering everything after it. Every member uses PrintOrder(0). The DisplayOrder(28)
    /// on this interface is separate from the member numbering.
    /// </summary>
    [DataInterface]
    [FormYear(2022)]
    [FormType("1094-C")]
    [ImportExportTitle("1094-C")]
    [DisplayOrder(28)]
    public interface I_1094_C : IId
    {
        /// <summary>
        /// This is the only method on the interface; every other member is a property described by
        /// its attributes.
        /// </summary>
        List<string> StateFilingList();

        /// <summary>
        /// EIN text in the XX-XXXXXXX shape is 10 characters, for example "12-3456789". The
        /// 11-character cap allows that form or the 9 bare digits. Only the employer fields at
        /// display orders 1 to 10 carry IPayer, and each names the payer member it corresponds to.
        /// </summary>
        [IPayer("TinNumber")]
        [ImportExportColumnName("Employer identification number (EIN)")]
        [DisplayOrder(1)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
        [SbaPrintColumnName("pfin")]
        [Required]
        [MaxLength(11)]
        string Employer_identification_number_ { get; set; }


        /// <summary>
        /// The 250-character cap is wider than the 1 to 40 characters the example text asks for.
        /// Required means a blank name fails validation.
        /// </summary>
        [IPayer("Name")]
        [ImportExportColumnName("Employer's name")]
        [DisplayOrder(2)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's Name must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("pname")]
        [Required]
        [MaxLength(250)]
        string ALE_Name_ { get; set; }


        [IPayer("StreetAddress")]
        [ImportExportColumnName("Street address 1")]
        [DisplayOrder(3)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's Address 1 must contain between 1 and 40 characters.")]
        [SbaPrintColumnName("paddress1")]
        [Required]
        [MaxLength(250)]
        string ALE_Address_ { get; set; }


        /// <summary>
        /// This is the only employer address field that is not Required.
        /// </summary>
        [IPayer("StreetAddress2")]
        [ImportExportColumnName("Street address 2")]
        [DisplayOrder(4)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's Address 2 may  contain between 1 and 40 characters.")]
        [SbaPrintColumnName("paddress2")]
        [MaxLength(250)]
        string ALE_Address_2 { get; set; }


        /// <summary>
        /// The rule against special characters in the example text is not expressed by any
        /// attribute here. Only Required and the 60-character length cap are declared.
        /// </summary>
        [IPayer("City")]
        [ImportExportColumnName("City or Town")]
        [DisplayOrder(5)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's City must contain between 1 and 40 characters. The city field cannot contain any special characters, such as dashes, slashes, periods, commas, etc.")]
        [SbaPrintColumnName("pcity")]
        [Required]
        [MaxLength(60)]
        string ALE_City_ { get; set; }


        /// <summary>
        /// ForceUppercase marks this field for upper case, so "ca" and "CA" are meant to end up the
        /// same value. The example text asks for 2 letters, while the declared cap is 25.
        /// </summary>
        [IPayer("State")]
        [ImportExportColumnName("State or Province")]
        [DisplayOrder(6)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's State must contain only 2 alpha characters for a valid state or US Territory. Reference the State Codes tab for valid state codes.")]
        [SbaPrintColumnName("pstate")]
        [Required]
        [ForceUppercase]
        [MaxLength(25)]
        string State_province_ { get; set; }


        /// <summary>
        /// A 9-digit ZIP with a hyphen is 10 characters, for example "12345-6789", which fits
        /// within the 15-character cap.
        /// </summary>
        [IPayer("PostalCode")]
        [ImportExportColumnName("ZIP code")]
        [DisplayOrder(7)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [SbaPrintColumnName("pzip")]
        [Required]
        [MaxLength(15)]
        string ALE_zipcode_ { get; set; }

        /// <summary>
        /// In System.ComponentModel, DefaultValue is only metadata and does not assign the
        /// property. A new instance holds "US" only if the code that reads this attribute copies it
        /// in. Without that step, a blank country fails the Required check.
        /// </summary>
        [IPayer("Country")]
        [ImportExportColumnName("Country")]
        [DisplayOrder(8)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's Country code must be US. Please enter US in the field below.")]
        [SbaPrintColumnName("pcountry")]
        [Required]
        [DefaultValue("US")]
        [ForceUppercase]
        [MaxLength(100)]
        string ALE_Country_ { get; set; }



        /// <summary>
        /// Ten digits with hyphens, for example "555-123-4567", is 12 characters, which is well
        /// within the 25-character cap. Per the example text, hyphens are added after import when
        /// they are missing.
        /// </summary>
        [IPayer("PhoneNumber")]
        [ImportExportColumnName("Telephone no")]
        [DisplayOrder(9)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer's Phone Number must contain 10 numeric characters. You may include hyphens in the proper places. If not, hyphens will be added after import.")]
        [SbaPrintColumnName("pphone")]
        [Required]
        [MaxLength(25)]
        string ALE_Phone_Number_ { get; set; }


        /// <summary>
        /// Email is optional. The @ rule in the example text is not declared as an attribute; only
        /// the 250-character cap is.
        /// </summary>
        [IPayer("Email")]
        [ImportExportColumnName("Email")]
        [DisplayOrder(10)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("If added, Employer's Email must contain the @ symbol and at least one letter before and after the @ symbol.")]
        [SbaPrintColumnName("pemail")]
        [MaxLength(250)]
        string ALE_Email_ { get; set; }


        /// <summary>
        /// None of the four contact-name parts is Required, and each is capped at 20 characters.
        /// </summary>
        [ImportExportColumnName("7 Name of person to contact-First Name")]
        [DisplayOrder(11)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-20 Characters")]
        [SbaPrintColumnName("cname1")]
        [MaxLength(20)]
        string Contact_Name_First_Name_ { get; set; }

        /// <summary>
        /// The column label asks for a full middle name, and the 20-character cap holds one, so no
        /// attribute here limits the value to a single letter. Print columns cname1 to cname4 run
        /// in the same order as display orders 11 to 14, and this part is cname2.
        /// </summary>
        [ImportExportColumnName("7 Name of person to contact-Middle Name")]
        [DisplayOrder(12)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-20 Characters")]
        [SbaPrintColumnName("cname2")]
        [MaxLength(20)]
        string Contact_Middle_Initial_ { get; set; }

        /// <summary>
        /// Last name maps to cname3, the third contact column. With no Required check on any part,
        /// a contact given only a first name still passes the declared validation.
        /// </summary>
        [ImportExportColumnName("7 Name of person to contact-Last Name")]
        [DisplayOrder(13)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-20 Characters")]
        [SbaPrintColumnName("cname3")]
        [MaxLength(20)]
        string Contact_Last_Name_ { get; set; }

        /// <summary>
        /// Four parts of 20 characters add up to 80, the same as the cap on the getter-only
        /// combined contact member at display order 162. If that getter joins the parts with
        /// separators, the separators also count toward its 80.
        /// </summary>
        [ImportExportColumnName("7 Name of person to contact-Suffix")]
        [DisplayOrder(14)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-20 Characters")]
        [SbaPrintColumnName("cname4")]
        [MaxLength(20)]
        string Contact_Suffix_ { get; set; }


        /// <summary>
        /// The range 10 to 12 in the example means 10 bare digits, or 12 characters once the two
        /// hyphens are added. This contact phone is optional, unlike the employer phone.
        /// </summary>
        [ImportExportColumnName("8 Contact telephone number")]
        [DisplayOrder(15)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("10-12 characters xxx-xxx-xxxx")]
        [SbaPrintColumnName("cphone")]
        [MaxLength(25)]
        string Contact_telephone_number_ { get; set; }


        /// <summary>
        /// Nothing at display orders 16 to 27 is Required, so the whole designated-entity block may
        /// be left blank. This name, the street address at 18 and the ZIP at 22 are the three
        /// members of the block with no SbaPrintColumnName.
        /// </summary>
        [ImportExportColumnName("9 Name of Designated Government Entity (If applicable)")]
        [DisplayOrder(16)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Designated Government Entity Name can contain between 1 and 40 characters.")]
        [MaxLength(250)]
        string Designated_Name_ { get; set; }


        /// <summary>
        /// This field's print column, f10_enc, follows the same "_enc" naming used by the
        /// other-member EIN columns. The 11-character cap matches the employer EIN above.
        /// </summary>
        [ImportExportColumnName("10 Employer identification number (EIN)")]
        [DisplayOrder(17)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Employer Identification Number (EIN) must be 9 numeric digits as XX-XXXXXXX.")]
        [SbaPrintColumnName("f10_enc")]
        [MaxLength(11)]
        string Designated_EIN_ { get; set; }


        /// <summary>
        /// This field carries no print column name, unlike the city, state and country fields that
        /// follow it.
        /// </summary>
        [ImportExportColumnName("11 Street address (including room or suite no.)")]
        [DisplayOrder(18)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Address can contain between 1 and 40 characters.")]
        [MaxLength(250)]
        string Designated_Address_ { get; set; }


        /// <summary>
        /// The print column switches here to the "Box NN" naming, so box 12 in the label is column
        /// "Box 12". Unlike the state and country after it, this city is not marked ForceUppercase.
        /// The example text asks for up to 29 letters, while the declared cap is 60.
        /// </summary>
        [ImportExportColumnName("12 City or town")]
        [DisplayOrder(19)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("City or Town can contain between 1 and 29 alpha characters.")]
        [SbaPrintColumnName("Box 12")]
        [MaxLength(60)]
        string Designated_Govt_Entity_City_Town_ { get; set; }


        /// <summary>
        /// Unlike the employer state at display order 6, this state is not Required, so a blank
        /// value passes. When it is filled, ForceUppercase marks it for upper case, and the
        /// 25-character cap allows more than the 2 letters the example text asks for.
        /// </summary>
        [ImportExportColumnName("13 State or province")]
        [DisplayOrder(20)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("State or Province can contain 2 alpha characters.")]
        [SbaPrintColumnName("Box 13")]
        [ForceUppercase]
        [MaxLength(25)]
        string Designated_Govt_Entity_State_Province_ { get; set; }

        /// <summary>
        /// This country has no DefaultValue, unlike the employer country at display order 8, and is
        /// not Required, so it may stay blank. Its 100-character cap matches the employer country's
        /// cap, although the example text asks for 2 letters.
        /// </summary>
        [ImportExportColumnName("14 Country")]
        [DisplayOrder(21)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Country can contain 2 alpha characters.")]
        [SbaPrintColumnName("Box 14")]
        [ForceUppercase]
        [MaxLength(100)]
        string Designated_Govt_Entity_Country_code_ { get; set; }


        /// <summary>
        /// Despite its bare name, this field belongs to the designated government entity block
        /// (display orders 16 to 27). Its column label shares the number 14 with the country
        /// column. It carries no SbaPrintColumnName, so this interface gives it no print mapping.
        /// </summary>
        [ImportExportColumnName("14 ZIP or foreign postal code")]
        [DisplayOrder(22)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("ZIP Code must only contain 5 or 9 numeric characters. If you are using a 9-digit code, you may include a hyphen after the 5th number.")]
        [MaxLength(16)]
        string ZIP_code_ { get; set; }


        /// <summary>
        /// The designated-entity contact name parts allow up to 40 characters each, twice the cap
        /// on the employer contact parts.
        /// </summary>
        [ImportExportColumnName("15 Name of person to contact - First Name")]
        [DisplayOrder(23)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("Box 15a")]
        [MaxLength(40)]
        string Govt_Entity_First_name_ { get; set; }


        /// <summary>
        /// Each designated-entity name part maps to a lettered print column, Box 15a to Box 15d, in
        /// the same order as display orders 23 to 26. This middle name is Box 15b.
        /// </summary>
        [ImportExportColumnName("15 Name of person to contact - Middle Name")]
        [DisplayOrder(24)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("Box 15b")]
        [MaxLength(40)]
        string Govt_Entity_Middle_name_ { get; set; }


        /// <summary>
        /// Last name maps to Box 15c. It is optional, like every member of this block, and has the
        /// same 40-character cap as the other name parts.
        /// </summary>
        [ImportExportColumnName("15 Name of person to contact - Last Name")]
        [DisplayOrder(25)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("Box 15c")]
        [MaxLength(40)]
        string Govt_Entity_Last_name_ { get; set; }


        /// <summary>
        /// The property name is spelled Sufix, and any lookup by member name must use that
        /// spelling, while the column label says Suffix. Four parts of 40 characters give this
        /// contact at most 160 characters of name.
        /// </summary>
        [ImportExportColumnName("15 Name of person to contact -Suffix")]
        [DisplayOrder(26)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("Box 15d")]
        [MaxLength(40)]
        string Govt_Entity_Sufix_ { get; set; }


        /// <summary>
        /// This phone is capped at 16 characters, while the employer contact phone at display order
        /// 15 allows 25. The hyphenated form in the example, xxx-xxx-xxxx, is 12 characters and
        /// fits either cap.
        /// </summary>
        [ImportExportColumnName("16 Contact telephone number")]
        [DisplayOrder(27)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("10-12 characters xxx-xxx-xxxx")]
        [SbaPrintColumnName("Box 16")]
        [MaxLength(16)]
        string Designated_Contact_phone_ { get; set; }


        /// <summary>
        /// This count is held as a string capped at 9 characters rather than as an int. The type
        /// therefore keeps leading zeros and does not itself reject non-digits; only the length cap
        /// is declared here.
        /// </summary>
        [ImportExportColumnName("18 Total number of Forms 1095-C submitted with this transmittal")]
        [DisplayOrder(28)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f18")]
        [MaxLength(9)]
        string Number_forms_transmittal_ { get; set; }

        /// <summary>
        /// This is a nullable yes/no field. Per the example text, blank reads as No, so null and
        /// false carry the same meaning here.
        /// </summary>
        [ImportExportColumnName("19 Is this an Authoritative Transmittal?")]
        [DisplayOrder(29)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True= Yes False=No Blank=No")]
        [SbaPrintColumnName("Box 19")]
        bool? Authoritative_ { get; set; }


        /// <summary>
        /// Like the count at display order 28, this total is a string capped at 9 characters rather
        /// than the int? used by the monthly counts. A value such as "000000123" keeps its leading
        /// zeros, and the largest all-digit value is 999,999,999. Nothing here compares this total
        /// with the forms count at display order 28.
        /// </summary>
        [ImportExportColumnName("20 Total number of Forms 1095-C filed by and/or on behalf of ALE Member")]
        [DisplayOrder(30)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f20")]
        [MaxLength(9)]
        string Total_forms_on_behalf_ { get; set; }


        /// <summary>
        /// This flag and the matching No flag are two separate nullable booleans. Nothing in this
        /// interface ties them together, so both, one or neither may be true. A checkbox is ticked
        /// only when its own value is true.
        /// </summary>
        [ImportExportColumnName("21 Is ALE Member a member of an Aggregated ALE Group? YES")]
        [DisplayOrder(31)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False. Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 21a")]
        bool? ALE_member_of_AggALE_Group_Yes_ { get; set; }


        /// <summary>
        /// This flag pairs with the Yes flag above. Null and false both leave this box unticked.
        /// </summary>
        [ImportExportColumnName("21 Is ALE Member a member of an Aggregated ALE Group? NO")]
        [DisplayOrder(32)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False. Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 21b")]
        bool? ALE_member_of_AggALE_Group_No_ { get; set; }

        /// <summary>
        /// Certification checkboxes are independent bool? members. Null and false both leave the
        /// box unticked, and nothing here limits how many can be true.
        /// </summary>
        [ImportExportColumnName("22 Certifications of Eligibility: A.   Qualifying Offer Method")]
        [DisplayOrder(33)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the A. Qualifying Offer Method checkbox")]
        [SbaPrintColumnName("Box 22a")]
        bool? Qualifying_Offer_Method_ { get; set; }


        /// <summary>
        /// Display orders 33 and 34 are consecutive, while their print columns go from Box 22a to
        /// Box 22d. Display order and box lettering are therefore separate numbering schemes, and a
        /// checkbox is identified by its print column name, not by its position.
        /// </summary>
        [ImportExportColumnName("22 Certifications of Eligibility: D.   98% Offer Method")]
        [DisplayOrder(34)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the D. 98% Offer Method checkbox")]
        [SbaPrintColumnName("Box 22d")]
        bool? _98_Offer_Method_ { get; set; }

        /// <summary>
        /// The MEC indicators for the full year and for each month follow the same Yes/No pattern:
        /// two independent bool? members mapped to print columns ending a1 and a2. Neither member
        /// of a pair constrains the other.
        /// </summary>
        [ImportExportColumnName("23a Minimum Essential Coverage Offer Indicator - All 12 Months Yes")]
        [DisplayOrder(35)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 23a1")]
        bool? _12Month_MEC_Yes_ { get; set; }


        /// <summary>
        /// Display orders 35 and 36 put Yes before No, matching the a1 and a2 endings of their
        /// print columns. Every monthly pair below keeps that order.
        /// </summary>
        [ImportExportColumnName("23a Minimum Essential Coverage Offer Indicator - All 12 Months No")]
        [DisplayOrder(36)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 23a2")]
        bool? _12Month_MEC_No_ { get; set; }


        /// <summary>
        /// This count is an int?, so null leaves the box empty, which is different from 0. The
        /// example text allows up to 9 digits, so the largest value is 999,999,999, which is well
        /// below the int maximum of 2,147,483,647. The full-time counts on lines b use print
        /// columns named fNNb, while the total counts on lines c use "Box NNc".
        /// </summary>
        [ImportExportColumnName("23b Section 4980H Full-Time Employee Count for ALE Member")]
        [DisplayOrder(37)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f23b")]
        int? _12Months_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// int? members carry no MaxLength, so the 9-digit limit in the example text is not
        /// declared; any int, a negative one included, passes the attributes shown. No attribute
        /// ties this total to the full-time count at display order 37, so a total smaller than that
        /// count is not rejected here.
        /// </summary>
        [ImportExportColumnName("23c Total Employee Count for ALE Member - All 12 Months")]
        [DisplayOrder(38)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 23c")]
        int? _12Months_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// Unlike the MEC indicator, the group indicator is a single bool? with no Yes/No pair.
        /// Null and false both leave the box unticked.
        /// </summary>
        [ImportExportColumnName("23d Aggregated Group Indicator - All 12 Months")]
        [DisplayOrder(39)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 23d")]
        bool? _12Months_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// The twelve monthly lines run from box 24 for January to box 35 for December, with five
        /// members each: MEC Yes, MEC No, full-time count, total count and group indicator. For
        /// month m, with January as 1, the first display order is 40 + 5 × (m − 1) and the box line
        /// is 23 + m. December gives 40 + 55 = 95 and box 35.
        /// </summary>
        [ImportExportColumnName("24a Minimum Essential Coverage Offer Indicator - January Yes")]
        [DisplayOrder(40)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 24a1")]
        bool? Jan_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// In the monthly blocks the MEC property names end in MEC_Offer_Yes_ and MEC_Offer_No_.
        /// The all-year pair at display orders 35 and 36 ends in MEC_Yes_ and MEC_No_ instead, so a
        /// name-based lookup must tell the two patterns apart.
        /// </summary>
        [ImportExportColumnName("24a Minimum Essential Coverage Offer Indicator - January No")]
        [DisplayOrder(41)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 24a2")]
        bool? Jan_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// Each monthly full-time count maps to a column made of f, the box line and b, here f24b.
        /// The total counts and indicators use the "Box" naming instead.
        /// </summary>
        [ImportExportColumnName("24b Section 4980H Full-time Employee Count for ALE Member - January")]
        [DisplayOrder(42)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f24b")]
        int? Jan_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// The January total is an int? with no bound beyond the range of int. As with the all-year
        /// total at display order 38, null leaves the box empty and 0 prints a zero.
        /// </summary>
        [ImportExportColumnName("24c Total Employee Count for ALE Member - January")]
        [DisplayOrder(43)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 24c")]
        int? Jan_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// January's group indicator is a single bool?, like the all-year one at display order 39,
        /// and it closes the five-member month that began at display order 40.
        /// </summary>
        [ImportExportColumnName("24d Aggregated Group Indicator - January")]
        [DisplayOrder(44)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 24d")]
        bool? Jan_Aggregated_Group_Ind_ { get; set; }


        [ImportExportColumnName("25a Minimum Essential Coverage Offer Indicator - February Yes")]
        [DisplayOrder(45)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 25a1")]
        bool? Feb_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// February's No member sits at 46, one after its Yes member. Every month follows this
        /// layout: Yes at the month's first display order and No at the second.
        /// </summary>
        [ImportExportColumnName("25a Minimum Essential Coverage Offer Indicator - February No")]
        [DisplayOrder(46)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 25a2")]
        bool? Feb_MEC_Offer_No_ { get; set; }


        [ImportExportColumnName("25b Section 4980H Full-time Employee Count for ALE Member - February")]
        [DisplayOrder(47)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f25b")]
        int? Feb_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// February's total maps to Box 25c. Like every monthly count it is int?, so a blank must
        /// stay null rather than become 0 to leave the box empty.
        /// </summary>
        [ImportExportColumnName("25c Total Employee Count for ALE Member - February")]
        [DisplayOrder(48)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 25c")]
        int? Feb_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// February's group indicator, Box 25d, ends the month at display order 49, which is 45 +
        /// 4.
        /// </summary>
        [ImportExportColumnName("25d Aggregated Group Indicator - February")]
        [DisplayOrder(49)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 25d")]
        bool? Feb_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// March starts at display order 50 with box 26: m = 3 gives 40 + 5 × 2 = 50 and 23 + 3 =
        /// 26.
        /// </summary>
        [ImportExportColumnName("26a Minimum Essential Coverage Offer Indicator - March Yes")]
        [DisplayOrder(50)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 26a1")]
        bool? Mar_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// March No maps to Box 26a2 at display order 51, the second slot of the month.
        /// </summary>
        [ImportExportColumnName("26a Minimum Essential Coverage Offer Indicator - March No")]
        [DisplayOrder(51)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 26a2")]
        bool? Mar_MEC_Offer_No_ { get; set; }


        [ImportExportColumnName("26b Section 4980H Full-time Employee Count for ALE Member - March")]
        [DisplayOrder(52)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f26b")]
        int? Mar_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// March's total count, Box 26c, is an int? with no attribute bounding it from below or
        /// above.
        /// </summary>
        [ImportExportColumnName("26c Total Employee Count for ALE Member - March")]
        [DisplayOrder(53)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 26c")]
        int? Mar_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// March's group indicator, Box 26d, closes the month at display order 54.
        /// </summary>
        [ImportExportColumnName("26d Aggregated Group Indicator - March")]
        [DisplayOrder(54)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 26d")]
        bool? Mar_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// April starts at display order 55 with box 27: m = 4 gives 40 + 15 = 55 and 23 + 4 = 27.
        /// </summary>
        [ImportExportColumnName("27a Minimum Essential Coverage Offer Indicator - April Yes")]
        [DisplayOrder(55)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 27a1")]
        bool? Apr_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// April No maps to Box 27a2 at display order 56.
        /// </summary>
        [ImportExportColumnName("27a Minimum Essential Coverage Offer Indicator - April No")]
        [DisplayOrder(56)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 27a2")]
        bool? Apr_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// April's full-time count maps to f27b. Its property name uses the same Apr_ prefix as the
        /// rest of April's members.
        /// </summary>
        [ImportExportColumnName("27b Section 4980H Full-time Employee Count for ALE Member - April")]
        [DisplayOrder(57)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f27b")]
        int? Apr_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// April's total count, Box 27c, sits at display order 58, which leaves 59 for the group
        /// indicator whose name ends in 1.
        /// </summary>
        [ImportExportColumnName("27c Total Employee Count for ALE Member - April")]
        [DisplayOrder(58)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 27c")]
        int? Apr_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// Unlike the other months' group indicators, this property name ends in "1". Match it
        /// exactly as written when looking members up by name.
        /// </summary>
        [ImportExportColumnName("27d Aggregated Group Indicator - April")]
        [DisplayOrder(59)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 27d")]
        bool? Apr_Aggregated_Group_Ind_1 { get; set; }


        /// <summary>
        /// May starts at display order 60 with box 28: m = 5 gives 40 + 20 = 60 and 23 + 5 = 28.
        /// </summary>
        [ImportExportColumnName("28a Minimum Essential Coverage Offer Indicator - May Yes")]
        [DisplayOrder(60)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 28a1")]
        bool? May_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// May No maps to Box 28a2 at display order 61.
        /// </summary>
        [ImportExportColumnName("28a Minimum Essential Coverage Offer Indicator - May No")]
        [DisplayOrder(61)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 28a2")]
        bool? May_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// May's full-time count maps to f28b.
        /// </summary>
        [ImportExportColumnName("28b Section 4980H Full-time Employee Count for ALE Member - May")]
        [DisplayOrder(62)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f28b")]
        int? May_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// May's total count maps to Box 28c at display order 63; null leaves it empty.
        /// </summary>
        [ImportExportColumnName("28c Total Employee Count for ALE Member - May")]
        [DisplayOrder(63)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 28c")]
        int? May_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// May's group indicator, Box 28d, has the usual name ending Aggregated_Group_Ind_, unlike
        /// April's, which ends in 1.
        /// </summary>
        [ImportExportColumnName("28d Aggregated Group Indicator - May")]
        [DisplayOrder(64)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 28d")]
        bool? May_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// June starts at display order 65 with box 29. Its two MEC members use the prefix June_,
        /// while the three that follow use Jun_, so a lookup by name must match each prefix
        /// exactly.
        /// </summary>
        [ImportExportColumnName("29a Minimum Essential Coverage Offer Indicator - June Yes")]
        [DisplayOrder(65)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 29a1")]
        bool? June_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// June No maps to Box 29a2 and still uses the June_ prefix.
        /// </summary>
        [ImportExportColumnName("29a Minimum Essential Coverage Offer Indicator - June No")]
        [DisplayOrder(66)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 29a2")]
        bool? June_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// From here on, June's members use Jun_, starting with this full-time count mapped to
        /// f29b.
        /// </summary>
        [ImportExportColumnName("29b Section 4980H Full-time Employee Count for ALE Member - June")]
        [DisplayOrder(67)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f29b")]
        int? Jun_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// June's total count maps to Box 29c and uses the Jun_ prefix.
        /// </summary>
        [ImportExportColumnName("29c Total Employee Count for ALE Member - June")]
        [DisplayOrder(68)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 29c")]
        int? Jun_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// June's group indicator, Box 29d, ends June at display order 69.
        /// </summary>
        [ImportExportColumnName("29d Aggregated Group Indicator - June")]
        [DisplayOrder(69)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 29d")]
        bool? Jun_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// July follows the same five-member pattern as the other months, at display orders 70 to
        /// 74.
        /// </summary>
        [ImportExportColumnName("30a Minimum Essential Coverage Offer Indicator - July Yes")]
        [DisplayOrder(70)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 30a1")]
        bool? Jul_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// July No maps to Box 30a2 at display order 71.
        /// </summary>
        [ImportExportColumnName("30a Minimum Essential Coverage Offer Indicator - July No")]
        [DisplayOrder(71)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 30a2")]
        bool? Jul_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// July's full-time count maps to f30b.
        /// </summary>
        [ImportExportColumnName("30b Section 4980H Full-time Employee Count for ALE Member - July")]
        [DisplayOrder(72)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f30b")]
        int? Jul_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// July's total count maps to Box 30c at display order 73.
        /// </summary>
        [ImportExportColumnName("30c Total Employee Count for ALE Member - July")]
        [DisplayOrder(73)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 30c")]
        int? Jul_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// July's group indicator, Box 30d, ends July at display order 74.
        /// </summary>
        [ImportExportColumnName("30d Aggregated Group Indicator - July")]
        [DisplayOrder(74)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 30d")]
        bool? Jul_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// August starts at display order 75 with box 31: m = 8 gives 40 + 35 = 75 and 23 + 8 = 31.
        /// </summary>
        [ImportExportColumnName("31a Minimum Essential Coverage Offer Indicator - August Yes")]
        [DisplayOrder(75)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 31a1")]
        bool? Aug_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// August No maps to Box 31a2 at display order 76.
        /// </summary>
        [ImportExportColumnName("31a Minimum Essential Coverage Offer Indicator - August No")]
        [DisplayOrder(76)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 31a2")]
        bool? Aug_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// August's full-time count maps to f31b.
        /// </summary>
        [ImportExportColumnName("31b Section 4980H Full-time Employee Count for ALE Member - August")]
        [DisplayOrder(77)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f31b")]
        int? Aug_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// August's total count, Box 31c, sits at display order 78, just before the group indicator
        /// whose name ends in 1.
        /// </summary>
        [ImportExportColumnName("31c Total Employee Count for ALE Member - August")]
        [DisplayOrder(78)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 31c")]
        int? Aug_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// Like April, this name ends in "1" rather than following the other months' pattern; use
        /// it exactly as written.
        /// </summary>
        [ImportExportColumnName("31d Aggregated Group Indicator - August")]
        [DisplayOrder(79)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 31d")]
        bool? Aug_Aggregated_Group_Ind_1 { get; set; }


        /// <summary>
        /// September starts at display order 80 with box 32. Its property names use the four-letter
        /// prefix Sept_ rather than a three-letter one.
        /// </summary>
        [ImportExportColumnName("32a Minimum Essential Coverage Offer Indicator - September Yes")]
        [DisplayOrder(80)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 32a1")]
        bool? Sept_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// September No maps to Box 32a2 and also uses the Sept_ prefix.
        /// </summary>
        [ImportExportColumnName("32a Minimum Essential Coverage Offer Indicator - September No")]
        [DisplayOrder(81)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 32a2")]
        bool? Sept_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// September's full-time count maps to f32b.
        /// </summary>
        [ImportExportColumnName("32b Section 4980H Full-time Employee Count for ALE Member - September")]
        [DisplayOrder(82)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f32b")]
        int? Sept_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// September's total count maps to Box 32c at display order 83.
        /// </summary>
        [ImportExportColumnName("32c Total Employee Count for ALE Member - September")]
        [DisplayOrder(83)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 32c")]
        int? Sept_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// September's group indicator, Box 32d, ends September at display order 84.
        /// </summary>
        [ImportExportColumnName("32d Aggregated Group Indicator - September")]
        [DisplayOrder(84)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 32d")]
        bool? Sept_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// October starts at display order 85 with box 33: m = 10 gives 40 + 45 = 85 and 23 + 10 =
        /// 33.
        /// </summary>
        [ImportExportColumnName("33a Minimum Essential Coverage Offer Indicator - October Yes")]
        [DisplayOrder(85)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 33a1")]
        bool? Oct_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// October No maps to Box 33a2 at display order 86.
        /// </summary>
        [ImportExportColumnName("33a Minimum Essential Coverage Offer Indicator - October No")]
        [DisplayOrder(86)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 33a2")]
        bool? Oct_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// October's full-time count maps to f33b.
        /// </summary>
        [ImportExportColumnName("33b Section 4980H Full-time Employee Count for ALE Member - October")]
        [DisplayOrder(87)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f33b")]
        int? Oct_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// October's total count maps to Box 33c at display order 88.
        /// </summary>
        [ImportExportColumnName("33c Total Employee Count for ALE Member - October")]
        [DisplayOrder(88)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 33c")]
        int? Oct_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// October's group indicator, Box 33d, ends October at display order 89.
        /// </summary>
        [ImportExportColumnName("33d Aggregated Group Indicator - October")]
        [DisplayOrder(89)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 33d")]
        bool? Oct_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// November starts at display order 90 with box 34: m = 11 gives 40 + 50 = 90 and 23 + 11 =
        /// 34.
        /// </summary>
        [ImportExportColumnName("34a Minimum Essential Coverage Offer Indicator - November Yes")]
        [DisplayOrder(90)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 34a1")]
        bool? Nov_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// November No maps to Box 34a2 at display order 91.
        /// </summary>
        [ImportExportColumnName("34a Minimum Essential Coverage Offer Indicator - November No")]
        [DisplayOrder(91)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 34a2")]
        bool? Nov_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// November's full-time count maps to f34b.
        /// </summary>
        [ImportExportColumnName("34b Section 4980H Full-time Employee Count for ALE Member - November")]
        [DisplayOrder(92)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f34b")]
        int? Nov_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// November's total count maps to Box 34c at display order 93.
        /// </summary>
        [ImportExportColumnName("34c Total Employee Count for ALE Member - November")]
        [DisplayOrder(93)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 34c")]
        int? Nov_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// November's group indicator, Box 34d, ends November at display order 94.
        /// </summary>
        [ImportExportColumnName("34d Aggregated Group Indicator - November")]
        [DisplayOrder(94)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 34d")]
        bool? Nov_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// December starts at display order 95 with box 35 and is the last month. Its five members
        /// end at 99, just before the first other-member name at 100.
        /// </summary>
        [ImportExportColumnName("35a Minimum Essential Coverage Offer Indicator - December Yes")]
        [DisplayOrder(95)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'Yes' checkbox")]
        [SbaPrintColumnName("Box 35a1")]
        bool? Dec_MEC_Offer_Yes_ { get; set; }


        /// <summary>
        /// December No maps to Box 35a2 at display order 96.
        /// </summary>
        [ImportExportColumnName("35a Minimum Essential Coverage Offer Indicator - December No")]
        [DisplayOrder(96)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False Entering True will check the 'No' checkbox")]
        [SbaPrintColumnName("Box 35a2")]
        bool? Dec_MEC_Offer_No_ { get; set; }


        /// <summary>
        /// December's full-time count maps to f35b, the last of the fNNb columns.
        /// </summary>
        [ImportExportColumnName("35b Section 4980H Full-time Employee Count for ALE Member - December")]
        [DisplayOrder(97)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f35b")]
        int? Dec_ALE_Member_FTE_Cnt_ { get; set; }


        /// <summary>
        /// December's total count maps to Box 35c at display order 98.
        /// </summary>
        [ImportExportColumnName("35c Total Employee Count for ALE Member - December")]
        [DisplayOrder(98)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("Box 35c")]
        int? Dec_Total_Employee_Cnt_ { get; set; }


        /// <summary>
        /// December's group indicator, Box 35d at display order 99, is the last member of the
        /// monthly block.
        /// </summary>
        [ImportExportColumnName("35d Aggregated Group Indicator - December")]
        [DisplayOrder(99)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("True or False")]
        [SbaPrintColumnName("Box 35d")]
        bool? Dec_Aggregated_Group_Ind_ { get; set; }


        /// <summary>
        /// Thirty name and EIN pairs follow, one for each box line from 36 to 65. For box line n,
        /// the name sits at display order 100 + 2 × (n − 36), its EIN sits one after, and the
        /// label's ordinal is n − 35. Box 50 gives display order 128 for the name, 129 for the EIN,
        /// and the label "Name 15". Names are capped at 75 characters although the example text
        /// says 1 to 40, and no member of any pair is Required.
        /// </summary>
        [ImportExportColumnName("36 Other ALE Member (of Agreggated ALE Group) Name 1")]
        [DisplayOrder(100)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f36")]
        [MaxLength(75)]
        string Other_Name36_1_ { get; set; }


        /// <summary>
        /// The cap of 10 allows the hyphenated EIN exactly, for example "12-3456789", or the 9 bare
        /// digits. As with box 10, each EIN print column is its name column with "_enc" appended,
        /// so f36 pairs with f36_enc.
        /// </summary>
        [ImportExportColumnName("36 Other ALE Member (of Agreggated ALE Group) EIN 1")]
        [DisplayOrder(101)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f36_enc")]
        [MaxLength(10)]
        string Other_EIN_36_ { get; set; }


        /// <summary>
        /// Every name property ends in _1_ whatever its ordinal, so Other_Name37_1_ is the member
        /// labelled Name 2. The number inside the property name is the box line, not the ordinal.
        /// </summary>
        [ImportExportColumnName("37 Other ALE Member (of Agreggated ALE Group) Name 2")]
        [DisplayOrder(102)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f37")]
        [MaxLength(75)]
        string Other_Name37_1_ { get; set; }


        /// <summary>
        /// This is EIN 2, print column f37_enc. The two members of a pair are independent, so an
        /// EIN without its name, or a name without its EIN, passes the declared checks.
        /// </summary>
        [ImportExportColumnName("37 Other ALE Member (of Agreggated ALE Group) EIN 2")]
        [DisplayOrder(103)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f37_enc")]
        [MaxLength(10)]
        string Other_EIN_37_ { get; set; }


        /// <summary>
        /// Name 3 is at box 38, display order 104 = 100 + 2 × 2, print column f38.
        /// </summary>
        [ImportExportColumnName("38 Other ALE Member (of Agreggated ALE Group) Name 3")]
        [DisplayOrder(104)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f38")]
        [MaxLength(75)]
        string Other_Name38_1_ { get; set; }


        /// <summary>
        /// EIN 3 maps to f38_enc. Like every other-member EIN it is capped at 10 characters, one
        /// fewer than the employer EIN's 11.
        /// </summary>
        [ImportExportColumnName("38 Other ALE Member (of Agreggated ALE Group) EIN 3")]
        [DisplayOrder(105)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f38_enc")]
        [MaxLength(10)]
        string Other_EIN_38_ { get; set; }


        /// <summary>
        /// Name 4 is at box 39, display order 106, print column f39.
        /// </summary>
        [ImportExportColumnName("39 Other ALE Member (of Agreggated ALE Group) Name 4")]
        [DisplayOrder(106)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f39")]
        [MaxLength(75)]
        string Other_Name39_1_ { get; set; }


        /// <summary>
        /// EIN 4 maps to f39_enc at display order 107.
        /// </summary>
        [ImportExportColumnName("39 Other ALE Member (of Agreggated ALE Group) EIN 4")]
        [DisplayOrder(107)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f39_enc")]
        [MaxLength(10)]
        string Other_EIN_39_ { get; set; }


        /// <summary>
        /// Name 5 is at box 40, display order 108 = 100 + 2 × 4.
        /// </summary>
        [ImportExportColumnName("40 Other ALE Member (of Agreggated ALE Group) Name 5")]
        [DisplayOrder(108)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f40")]
        [MaxLength(75)]
        string Other_Name40_1_ { get; set; }


        /// <summary>
        /// EIN 5 maps to f40_enc at display order 109.
        /// </summary>
        [ImportExportColumnName("40 Other ALE Member (of Agreggated ALE Group) EIN 5")]
        [DisplayOrder(109)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f40_enc")]
        [MaxLength(10)]
        string Other_EIN_40_ { get; set; }


        /// <summary>
        /// Name 6 is at box 41, display order 110. A 75-character name passes the cap, and 76
        /// characters fail it.
        /// </summary>
        [ImportExportColumnName("41 Other ALE Member (of Agreggated ALE Group) Name 6")]
        [DisplayOrder(110)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f41")]
        [MaxLength(75)]
        string Other_Name41_1_ { get; set; }


        /// <summary>
        /// EIN 6 maps to f41_enc at display order 111.
        /// </summary>
        [ImportExportColumnName("41 Other ALE Member (of Agreggated ALE Group) EIN 6")]
        [DisplayOrder(111)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f41_enc")]
        [MaxLength(10)]
        string Other_EIN_41_ { get; set; }


        /// <summary>
        /// Name 7 is at box 42, display order 112, print column f42.
        /// </summary>
        [ImportExportColumnName("42 Other ALE Member (of Agreggated ALE Group) Name 7")]
        [DisplayOrder(112)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f42")]
        [MaxLength(75)]
        string Other_Name42_1_ { get; set; }


        /// <summary>
        /// EIN 7 maps to f42_enc at display order 113.
        /// </summary>
        [ImportExportColumnName("42 Other ALE Member (of Agreggated ALE Group) EIN 7")]
        [DisplayOrder(113)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f42_enc")]
        [MaxLength(10)]
        string Other_EIN_42_ { get; set; }


        /// <summary>
        /// Name 8 is at box 43, display order 114 = 100 + 2 × 7.
        /// </summary>
        [ImportExportColumnName("43 Other ALE Member (of Agreggated ALE Group) Name 8")]
        [DisplayOrder(114)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f43")]
        [MaxLength(75)]
        string Other_Name43_1_ { get; set; }


        /// <summary>
        /// EIN 8 maps to f43_enc at display order 115.
        /// </summary>
        [ImportExportColumnName("43 Other ALE Member (of Agreggated ALE Group) EIN 8")]
        [DisplayOrder(115)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f43_enc")]
        [MaxLength(10)]
        string Other_EIN_43_ { get; set; }


        /// <summary>
        /// Name 9 is at box 44, display order 116, print column f44.
        /// </summary>
        [ImportExportColumnName("44 Other ALE Member (of Agreggated ALE Group) Name 9")]
        [DisplayOrder(116)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f44")]
        [MaxLength(75)]
        string Other_Name44_1_ { get; set; }


        /// <summary>
        /// EIN 9 maps to f44_enc at display order 117.
        /// </summary>
        [ImportExportColumnName("44 Other ALE Member (of Agreggated ALE Group) EIN 9")]
        [DisplayOrder(117)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f44_enc")]
        [MaxLength(10)]
        string Other_EIN_44_ { get; set; }


        /// <summary>
        /// Name 10 is at box 45, display order 118 = 100 + 2 × 9. Its label ordinal is 45 − 35 =
        /// 10.
        /// </summary>
        [ImportExportColumnName("45 Other ALE Member (of Agreggated ALE Group) Name 10")]
        [DisplayOrder(118)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f45")]
        [MaxLength(75)]
        string Other_Name45_1_ { get; set; }


        /// <summary>
        /// EIN 10 maps to f45_enc at display order 119.
        /// </summary>
        [ImportExportColumnName("45 Other ALE Member (of Agreggated ALE Group) EIN 10")]
        [DisplayOrder(119)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f45_enc")]
        [MaxLength(10)]
        string Other_EIN_45_ { get; set; }


        /// <summary>
        /// Name 11 is at box 46, display order 120, print column f46.
        /// </summary>
        [ImportExportColumnName("46 Other ALE Member (of Agreggated ALE Group) Name 11")]
        [DisplayOrder(120)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f46")]
        [MaxLength(75)]
        string Other_Name46_1_ { get; set; }


        /// <summary>
        /// EIN 11 maps to f46_enc at display order 121.
        /// </summary>
        [ImportExportColumnName("46 Other ALE Member (of Agreggated ALE Group) EIN 11")]
        [DisplayOrder(121)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f46_enc")]
        [MaxLength(10)]
        string Other_EIN_46_ { get; set; }


        /// <summary>
        /// Name 12 is at box 47, display order 122 = 100 + 2 × 11.
        /// </summary>
        [ImportExportColumnName("47 Other ALE Member (of Agreggated ALE Group) Name 12")]
        [DisplayOrder(122)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f47")]
        [MaxLength(75)]
        string Other_Name47_1_ { get; set; }


        /// <summary>
        /// EIN 12 maps to f47_enc at display order 123.
        /// </summary>
        [ImportExportColumnName("47 Other ALE Member (of Agreggated ALE Group) EIN 12")]
        [DisplayOrder(123)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f47_enc")]
        [MaxLength(10)]
        string Other_EIN_47_ { get; set; }


        /// <summary>
        /// Name 13 is at box 48, display order 124, print column f48.
        /// </summary>
        [ImportExportColumnName("48 Other ALE Member (of Agreggated ALE Group) Name 13")]
        [DisplayOrder(124)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f48")]
        [MaxLength(75)]
        string Other_Name48_1_ { get; set; }


        /// <summary>
        /// EIN 13 maps to f48_enc at display order 125.
        /// </summary>
        [ImportExportColumnName("48 Other ALE Member (of Agreggated ALE Group) EIN 13")]
        [DisplayOrder(125)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f48_enc")]
        [MaxLength(10)]
        string Other_EIN_48_ { get; set; }


        /// <summary>
        /// Name 14 is at box 49, display order 126 = 100 + 2 × 13.
        /// </summary>
        [ImportExportColumnName("49 Other ALE Member (of Agreggated ALE Group) Name 14")]
        [DisplayOrder(126)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f49")]
        [MaxLength(75)]
        string Other_Name49_1_ { get; set; }


        /// <summary>
        /// EIN 14 maps to f49_enc at display order 127.
        /// </summary>
        [ImportExportColumnName("49 Other ALE Member (of Agreggated ALE Group) EIN 14")]
        [DisplayOrder(127)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f49_enc")]
        [MaxLength(10)]
        string Other_EIN_49_ { get; set; }


        /// <summary>
        /// Name 15 is at box 50, display order 128. This is the pair used in the worked formula at
        /// the start of the block.
        /// </summary>
        [ImportExportColumnName("50 Other ALE Member (of Agreggated ALE Group) Name 15")]
        [DisplayOrder(128)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f50")]
        [MaxLength(75)]
        string Other_Name50_1_ { get; set; }


        /// <summary>
        /// EIN 15 maps to f50_enc at display order 129.
        /// </summary>
        [ImportExportColumnName("50 Other ALE Member (of Agreggated ALE Group) EIN 15")]
        [DisplayOrder(129)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f50_enc")]
        [MaxLength(10)]
        string Other_EIN_50_ { get; set; }


        /// <summary>
        /// Name 16 is at box 51, display order 130, print column f51.
        /// </summary>
        [ImportExportColumnName("51 Other ALE Member (of Agreggated ALE Group) Name 16")]
        [DisplayOrder(130)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f51")]
        [MaxLength(75)]
        string Other_Name51_1_ { get; set; }


        /// <summary>
        /// EIN 16 maps to f51_enc at display order 131.
        /// </summary>
        [ImportExportColumnName("51 Other ALE Member (of Agreggated ALE Group) EIN 16")]
        [DisplayOrder(131)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f51_enc")]
        [MaxLength(10)]
        string Other_EIN_51_ { get; set; }


        /// <summary>
        /// Name 17 is at box 52, display order 132 = 100 + 2 × 16.
        /// </summary>
        [ImportExportColumnName("52 Other ALE Member (of Agreggated ALE Group) Name 17")]
        [DisplayOrder(132)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f52")]
        [MaxLength(75)]
        string Other_Name52_1_ { get; set; }


        /// <summary>
        /// EIN 17 maps to f52_enc at display order 133.
        /// </summary>
        [ImportExportColumnName("52 Other ALE Member (of Agreggated ALE Group) EIN 17")]
        [DisplayOrder(133)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f52_enc")]
        [MaxLength(10)]
        string Other_EIN_52_ { get; set; }


        /// <summary>
        /// Name 18 is at box 53, display order 134, print column f53.
        /// </summary>
        [ImportExportColumnName("53 Other ALE Member (of Agreggated ALE Group) Name 18")]
        [DisplayOrder(134)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f53")]
        [MaxLength(75)]
        string Other_Name53_1_ { get; set; }


        /// <summary>
        /// EIN 18 maps to f53_enc at display order 135.
        /// </summary>
        [ImportExportColumnName("53 Other ALE Member (of Agreggated ALE Group) EIN 18")]
        [DisplayOrder(135)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f53_enc")]
        [MaxLength(10)]
        string Other_EIN_53_ { get; set; }


        /// <summary>
        /// Name 19 is at box 54, display order 136 = 100 + 2 × 18.
        /// </summary>
        [ImportExportColumnName("54 Other ALE Member (of Agreggated ALE Group) Name 19")]
        [DisplayOrder(136)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f54")]
        [MaxLength(75)]
        string Other_Name54_1_ { get; set; }


        /// <summary>
        /// EIN 19 maps to f54_enc at display order 137.
        /// </summary>
        [ImportExportColumnName("54 Other ALE Member (of Agreggated ALE Group) EIN 19")]
        [DisplayOrder(137)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f54_enc")]
        [MaxLength(10)]
        string Other_EIN_54_ { get; set; }


        /// <summary>
        /// Name 20 is at box 55, display order 138, print column f55.
        /// </summary>
        [ImportExportColumnName("55 Other ALE Member (of Agreggated ALE Group) Name 20")]
        [DisplayOrder(138)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f55")]
        [MaxLength(75)]
        string Other_Name55_1_ { get; set; }


        /// <summary>
        /// EIN 20 maps to f55_enc at display order 139.
        /// </summary>
        [ImportExportColumnName("55 Other ALE Member (of Agreggated ALE Group) EIN 20")]
        [DisplayOrder(139)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f55_enc")]
        [MaxLength(10)]
        string Other_EIN_55_ { get; set; }


        /// <summary>
        /// Name 21 is at box 56, display order 140 = 100 + 2 × 20.
        /// </summary>
        [ImportExportColumnName("56 Other ALE Member (of Agreggated ALE Group) Name 21")]
        [DisplayOrder(140)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f56")]
        [MaxLength(75)]
        string Other_Name56_1_ { get; set; }


        /// <summary>
        /// EIN 21 maps to f56_enc at display order 141.
        /// </summary>
        [ImportExportColumnName("56 Other ALE Member (of Agreggated ALE Group) EIN 21")]
        [DisplayOrder(141)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f56_enc")]
        [MaxLength(10)]
        string Other_EIN_56_ { get; set; }


        /// <summary>
        /// Name 22 is at box 57, display order 142, print column f57.
        /// </summary>
        [ImportExportColumnName("57 Other ALE Member (of Agreggated ALE Group) Name 22")]
        [DisplayOrder(142)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f57")]
        [MaxLength(75)]
        string Other_Name57_1_ { get; set; }


        /// <summary>
        /// EIN 22 maps to f57_enc at display order 143.
        /// </summary>
        [ImportExportColumnName("57 Other ALE Member (of Agreggated ALE Group) EIN 22")]
        [DisplayOrder(143)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f57_enc")]
        [MaxLength(10)]
        string Other_EIN_57_ { get; set; }


        /// <summary>
        /// Name 23 is at box 58, display order 144 = 100 + 2 × 22.
        /// </summary>
        [ImportExportColumnName("58 Other ALE Member (of Agreggated ALE Group) Name 23")]
        [DisplayOrder(144)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f58")]
        [MaxLength(75)]
        string Other_Name58_1_ { get; set; }


        /// <summary>
        /// EIN 23 maps to f58_enc at display order 145.
        /// </summary>
        [ImportExportColumnName("58 Other ALE Member (of Agreggated ALE Group) EIN 23")]
        [DisplayOrder(145)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f58_enc")]
        [MaxLength(10)]
        string Other_EIN_58_ { get; set; }


        /// <summary>
        /// Name 24 is at box 59, display order 146, print column f59.
        /// </summary>
        [ImportExportColumnName("59 Other ALE Member (of Agreggated ALE Group) Name 24")]
        [DisplayOrder(146)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f59")]
        [MaxLength(75)]
        string Other_Name59_1_ { get; set; }


        /// <summary>
        /// EIN 24 maps to f59_enc at display order 147.
        /// </summary>
        [ImportExportColumnName("59 Other ALE Member (of Agreggated ALE Group) EIN 24")]
        [DisplayOrder(147)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f59_enc")]
        [MaxLength(10)]
        string Other_EIN_59_ { get; set; }


        /// <summary>
        /// Name 25 is at box 60, display order 148 = 100 + 2 × 24.
        /// </summary>
        [ImportExportColumnName("60 Other ALE Member (of Agreggated ALE Group) Name 25")]
        [DisplayOrder(148)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f60")]
        [MaxLength(75)]
        string Other_Name60_1_ { get; set; }


        /// <summary>
        /// EIN 25 maps to f60_enc at display order 149.
        /// </summary>
        [ImportExportColumnName("60 Other ALE Member (of Agreggated ALE Group) EIN 25")]
        [DisplayOrder(149)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f60_enc")]
        [MaxLength(10)]
        string Other_EIN_60_ { get; set; }


        /// <summary>
        /// Name 26 is at box 61, display order 150, print column f61.
        /// </summary>
        [ImportExportColumnName("61 Other ALE Member (of Agreggated ALE Group) Name 26")]
        [DisplayOrder(150)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f61")]
        [MaxLength(75)]
        string Other_Name61_1_ { get; set; }


        /// <summary>
        /// EIN 26 maps to f61_enc at display order 151.
        /// </summary>
        [ImportExportColumnName("61 Other ALE Member (of Agreggated ALE Group) EIN 26")]
        [DisplayOrder(151)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f61_enc")]
        [MaxLength(10)]
        string Other_EIN_61_ { get; set; }


        /// <summary>
        /// Name 27 is at box 62, display order 152 = 100 + 2 × 26.
        /// </summary>
        [ImportExportColumnName("62 Other ALE Member (of Agreggated ALE Group) Name 27")]
        [DisplayOrder(152)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f62")]
        [MaxLength(75)]
        string Other_Name62_1_ { get; set; }


        /// <summary>
        /// EIN 27 maps to f62_enc at display order 153.
        /// </summary>
        [ImportExportColumnName("62 Other ALE Member (of Agreggated ALE Group) EIN 27")]
        [DisplayOrder(153)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f62_enc")]
        [MaxLength(10)]
        string Other_EIN_62_ { get; set; }


        /// <summary>
        /// Name 28 is at box 63, display order 154, print column f63.
        /// </summary>
        [ImportExportColumnName("63 Other ALE Member (of Agreggated ALE Group) Name 28")]
        [DisplayOrder(154)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f63")]
        [MaxLength(75)]
        string Other_Name63_1_ { get; set; }


        /// <summary>
        /// EIN 28 maps to f63_enc at display order 155.
        /// </summary>
        [ImportExportColumnName("63 Other ALE Member (of Agreggated ALE Group) EIN 28")]
        [DisplayOrder(155)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f63_enc")]
        [MaxLength(10)]
        string Other_EIN_63_ { get; set; }


        /// <summary>
        /// Name 29 is at box 64, display order 156 = 100 + 2 × 28.
        /// </summary>
        [ImportExportColumnName("64 Other ALE Member (of Agreggated ALE Group) Name 29")]
        [DisplayOrder(156)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f64")]
        [MaxLength(75)]
        string Other_Name64_1_ { get; set; }


        /// <summary>
        /// EIN 29 maps to f64_enc at display order 157.
        /// </summary>
        [ImportExportColumnName("64 Other ALE Member (of Agreggated ALE Group) EIN 29")]
        [DisplayOrder(157)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f64_enc")]
        [MaxLength(10)]
        string Other_EIN_64_ { get; set; }


        /// <summary>
        /// Name 30, the last pair, is at box 65, display order 158 = 100 + 2 × 29, and its label
        /// ordinal is 65 − 35 = 30.
        /// </summary>
        [ImportExportColumnName("65 Other ALE Member (of Agreggated ALE Group) Name 30")]
        [DisplayOrder(158)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("1-40 characters")]
        [SbaPrintColumnName("f65")]
        [MaxLength(75)]
        string Other_Name65_1_ { get; set; }


        /// <summary>
        /// EIN 30 maps to f65_enc at display order 159. It is the last settable member before the
        /// getter-only combined city member at 160.
        /// </summary>
        [ImportExportColumnName("65 Other ALE Member (of Agreggated ALE Group) EIN 30")]
        [DisplayOrder(159)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("0-9 numeric characters")]
        [SbaPrintColumnName("f65_enc")]
        [MaxLength(10)]
        string Other_EIN_65_ { get; set; }


        /// <summary>
        /// This member has a getter and no setter, so import and data binding cannot assign it
        /// through this interface; the implementation supplies its value. Required and the
        /// 60-character cap apply to whatever that getter returns. The empty example text gives
        /// import users no guidance for this column.
        /// </summary>
        [ImportExportColumnName("Ale City State Country Zip")]
        [DisplayOrder(160)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("")]
        [Required]
        [MaxLength(60)]
        string ALE_city_state_country_zip_
        { get; }


        /// <summary>
        /// Per the example text, a blank value means false, so null and false mark the form as not
        /// corrected.
        /// </summary>
        [ImportExportColumnName("Corrected")]
        [DisplayOrder(161)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("Enter TRUE if this is a corrected form for a previously submitted 1094-C form for this stayer. Blank=FALSE")]
        [SbaPrintColumnName("iscorrectionform")]
        bool? Corrected_ { get; set; }


        /// <summary>
        /// This member is read-only, like the other derived members at display orders 160 and 163.
        /// It has no setter, so an import row cannot set it through this interface. Required and
        /// the 80-character cap are checked against the value the implementation returns.
        /// </summary>
        [ImportExportColumnName("Contact First Middle Last Suffix")]
        [DisplayOrder(162)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("")]
        [Required]
        [MaxLength(80)]
        string Contact_First_Middle_Last_Suffix_
        { get; }


        /// <summary>
        /// This member is read-only, and at 500 characters it has the largest cap on the form. It
        /// carries no SbaPrintColumnName, so this interface gives it no print mapping.
        /// </summary>
        [ImportExportColumnName("Ale Combined Address")]
        [DisplayOrder(163)]
        [PrintOrder(0)]
        [ImportExportExampleDataAttribute("")]
        [Required]
        [MaxLength(500)]
        string ALE_Combined_Address_
        { get; }

    }
}
