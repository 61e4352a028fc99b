/*
 * Declares the 2022 form 3921 record as an interface over IId. It has settable properties for
 * transferor, employee, option-date, price and share details, two get-only combined
 * city/state/country/zip values, and a StateFilingList method. Each member carries a column title,
 * an optional Required mark, a MaxLength cap and a DisplayOrder. DisplayOrder runs from 0 to 30 in
 * declaration order, with VOID_ and TRANSFERORS_phone_ both at 0, and PrintOrder is 0 throughout.
 * The interface holds no state or logic: implementers supply the storage, the two get-only values
 * and the list.
 */
using System;

namespace DorbeVo.Forms2022 {

	/// <summary>
	/// The interface-level DisplayOrder 019 is the integer 19. C# has no octal literals, so leading
	/// zeros in the DisplayOrder and PrintOrder values here change nothing, and DisplayOrder(24)
	/// further down equals 024.
	/// </summary>
	[DataInterface]
	[FormYear( 2022 )]
	[FormType( "3921" )]
	[ImportExportTitle( "3921" )] //Externally visible name of the form
	[DisplayOrder( 019 )]
	public interface I_3921 :IId {
		/// <summary>
		/// Only the List&lt;string&gt; return type is fixed here, so the entries, their order and
		/// whether a caller may change the returned list are left to each implementer.
		/// </summary>
		System.Collections.Generic.List<string> StateFilingList( );
		
		/// <summary>
		/// VOID_ and CORRECTED_ are bool?, so each has three states: true, false and null. A test
		/// such as VOID_ == true treats null the same as false, while !VOID_.Value throws on null.
		/// </summary>
		[ImportExportColumnName( "Void" )]
		[DisplayOrder( 000 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		bool? VOID_ { get; set; }
		

		/// <summary>
		/// This optional phone is capped at 14 characters and is a separate member from the
		/// required TRANSFERORS_telephone_number_, which is capped at 23. Setting one never fills
		/// the other.
		/// </summary>
		[ImportExportColumnName( "Transferors Phone" ), MaxLength(14)]
		[DisplayOrder( 000 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_phone_ { get; set; }
		
		[ImportExportColumnName( "Corrected" )]
		[DisplayOrder( 001 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		bool? CORRECTED_ { get; set; }
		
		[ImportExportColumnName( "Transferors Name1" ),Required,MaxLength(40)]
		[DisplayOrder( 002 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_Name1_ { get; set; }
		
		[ImportExportColumnName( "Transferors Address 1" ),Required,MaxLength(40)]
		[DisplayOrder( 003 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_address_1_ { get; set; }
		
		[ImportExportColumnName( "Transferors Address 2" ),Required,MaxLength(40)]
		[DisplayOrder( 004 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_address_2_ { get; set; }
		
		[ImportExportColumnName( "Transferors City" ),Required,MaxLength(40)]
		[DisplayOrder( 005 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_city_ { get; set; }
		
		[ImportExportColumnName( "Transferors Country Code" ),Required,MaxLength(2)]
		[DisplayOrder( 006 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_country_code_ { get; set; }
		
		[ImportExportColumnName( "Transferors Zip Code" ),Required,MaxLength(15)]
		[DisplayOrder( 007 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_ZIP_code_ { get; set; }
		
		/// <summary>
		/// TINs are held as strings capped at 11 characters, so leading zeros and any separators
		/// are kept as entered. Here only the transferor's TIN is marked Required, and
		/// EMPLOYEES_TIN_ below is not.
		/// </summary>
		[ImportExportColumnName( "Transferors Tin" ),Required,MaxLength(11)]
		[DisplayOrder( 008 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_TIN_ { get; set; }
		
		[ImportExportColumnName( "Employees Tin" ), MaxLength(11)]
		[DisplayOrder( 009 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_TIN_ { get; set; }
		
		[ImportExportColumnName( "Employees Name1" ),Required,MaxLength(40)]
		[DisplayOrder( 010 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_Name1_ { get; set; }
		
		[ImportExportColumnName( "Employees Name2" ), MaxLength(40)]
		[DisplayOrder( 011 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_Name2_ { get; set; }
		
		[ImportExportColumnName( "Employees Address 1" ),Required,MaxLength(40)]
		[DisplayOrder( 012 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_address_1_ { get; set; }
		
		[ImportExportColumnName( "Employees City" ),Required,MaxLength(40)]
		[DisplayOrder( 013 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_city_ { get; set; }
		
		[ImportExportColumnName( "Employees State" ),Required,MaxLength(23)]
		[DisplayOrder( 014 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_state_ { get; set; }
		
		[ImportExportColumnName( "Employees Country" ), MaxLength(2)]
		[DisplayOrder( 015 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_country_ { get; set; }
		
		[ImportExportColumnName( "Employees Zip" ),Required,MaxLength(15)]
		[DisplayOrder( 016 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_ZIP_ { get; set; }
		
		/// <summary>
		/// The dates and money values are nullable value types marked Required. The type itself
		/// still admits null, so presence rests only on whatever reads the Required mark, and
		/// callers must check HasValue before using Value.
		/// </summary>
		[ImportExportColumnName( "Date Option Granted" ),Required]
		[DisplayOrder( 017 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		DateTime? Date_option_granted_ { get; set; }
		
		[ImportExportColumnName( "Date Option Exercised" ),Required]
		[DisplayOrder( 018 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		DateTime? Date_option_exercised_ { get; set; }
		
		[ImportExportColumnName( "Exercise Price Pershare" ),Required]
		[DisplayOrder( 019 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		decimal? Exercise_price_PerShare_ { get; set; }
		
		[ImportExportColumnName( "Fmv Pershare Exercise Date" ),Required]
		[DisplayOrder( 020 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		decimal? FMV_PerShare_exercise_date_ { get; set; }
		
		/// <summary>
		/// The share count is text, not a number, so arithmetic needs parsing first. "12345678"
		/// fits the 8-character cap, but "123456789" does not.
		/// </summary>
		[ImportExportColumnName( "No Shares Transferred" ),Required,MaxLength(8)]
		[DisplayOrder( 021 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string No_shares_transferred_ { get; set; }
		
		[ImportExportColumnName( "Other Than Transferor Info" ), MaxLength(120)]
		[DisplayOrder( 022 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string Other_than_transferor_info_ { get; set; }
		
		[ImportExportColumnName( "Account Number" ), MaxLength(20)]
		[DisplayOrder( 023 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string Account_number_ { get; set; }
		

		/// <summary>
		/// From here DisplayOrder values are written without leading zeros, but they continue the 0
		/// to 23 sequence above as 24 to 30.
		/// </summary>
		[ImportExportColumnName( "Transferors Telephone Number" ),Required,MaxLength(23)]
		[DisplayOrder( 24 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_telephone_number_ { get; set; }
		

		[ImportExportColumnName( "Transferors State" ),Required,MaxLength(23)]
		[DisplayOrder( 25 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_state_ { get; set; }
		

		/// <summary>
		/// This member has no setter, so it can't be assigned through I_3921 and must come from the
		/// implementing type. Its Required mark and 60-character cap describe the value that type
		/// produces.
		/// </summary>
		[ImportExportColumnName( "Transferors City State Country Zip" ),Required,MaxLength(60)]
		[DisplayOrder( 26 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_city_state_country_zip { get;  }
		

		/// <summary>
		/// This is get-only like the transferor's combined value: the employee city, state, country
		/// and zip setters above are the only writable inputs the interface offers.
		/// </summary>
		[ImportExportColumnName( "Employees City State Country Zip" ),Required,MaxLength(60)]
		[DisplayOrder( 27 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_city_state_country_zip { get;  }
		

		[ImportExportColumnName( "Transferors Email" ), MaxLength(250)]
		[DisplayOrder( 28 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string TRANSFERORS_email_ { get; set; }
		

		[ImportExportColumnName( "Employees Email" ), MaxLength(250)]
		[DisplayOrder( 29 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_email_ { get; set; }
		

		/// <summary>
		/// This is the last member, at DisplayOrder 30. Like TRANSFERORS_phone_ it is optional and
		/// capped at 14 characters.
		/// </summary>
		[ImportExportColumnName( "Employees Phone" ), MaxLength(14)]
		[DisplayOrder( 30 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_phone_ { get; set; }
		
	}//End of class

} //End of namespace
