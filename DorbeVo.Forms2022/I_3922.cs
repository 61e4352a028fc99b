/*
 * Declares the 2022 form 3922 record as an interface over IId. It has settable properties for
 * corporation, employee, share, price and date details, two get-only combined
 * city/state/country/zip values, and a StateFilingList method. Each member carries a column title,
 * an optional Required mark, a MaxLength cap and a DisplayOrder. DisplayOrder runs from 0 to 32 in
 * declaration order, with VOID_ and CORPORATIONS_phone_ both at 0, and PrintOrder is 0 throughout.
 * Implementers supply the storage, the two get-only values and the list, since the interface holds
 * no state.
 */
using System;

namespace DorbeVo.Forms2022 {

	/// <summary>
	/// The interface-level DisplayOrder 020 places this form one step after I_3921's 019 when the
	/// two are compared by that value.
	/// </summary>
	[DataInterface]
	[FormYear( 2022 )]
	[FormType( "3922" )]
	[ImportExportTitle( "3922" )] //Externally visible name of the form
	[DisplayOrder( 020 )]
	public interface I_3922 :IId {
		/// <summary>
		/// As in I_3921, only the List&lt;string&gt; return type is fixed, so the contents and
		/// whether the list may be modified depend on the implementer.
		/// </summary>
		System.Collections.Generic.List<string> StateFilingList( );
		
		/// <summary>
		/// This is nullable, so code must treat null separately from false. For example, VOID_ ==
		/// true is false both for false and for null.
		/// </summary>
		[ImportExportColumnName( "Void" )]
		[DisplayOrder( 000 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		bool? VOID_ { get; set; }
		

		/// <summary>
		/// This optional phone is capped at 14 characters and is a separate member from the
		/// required CORPORATIONS_telephone_number_, which is capped at 15 rather than I_3921's 23.
		/// </summary>
		[ImportExportColumnName( "Corporations Phone" ), MaxLength(14)]
		[DisplayOrder( 000 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_phone_ { get; set; }
		
		[ImportExportColumnName( "Corrected" )]
		[DisplayOrder( 001 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		bool? CORRECTED_ { get; set; }
		
		[ImportExportColumnName( "Employees Name1" ),Required,MaxLength(40)]
		[DisplayOrder( 002 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_Name1_ { get; set; }
		
		[ImportExportColumnName( "Employees Name2" ), MaxLength(40)]
		[DisplayOrder( 003 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_Name2_ { get; set; }
		
		/// <summary>
		/// The share count is text capped at 8 characters, so it must be parsed before any
		/// arithmetic. It sits at DisplayOrder 4 here but at 21 in I_3921, because display
		/// positions are set per form.
		/// </summary>
		[ImportExportColumnName( "No Shares Transferred" ),Required,MaxLength(8)]
		[DisplayOrder( 004 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string No_shares_transferred_ { get; set; }
		
		/// <summary>
		/// State comes before city here, at 5 and then 6. This is the reverse of I_3921, where city
		/// is 13 and state 14.
		/// </summary>
		[ImportExportColumnName( "Employees State" ),Required,MaxLength(23)]
		[DisplayOrder( 005 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_state_ { get; set; }
		
		[ImportExportColumnName( "Employees City" ),Required,MaxLength(40)]
		[DisplayOrder( 006 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_city_ { get; set; }
		
		[ImportExportColumnName( "Employees Country" ), MaxLength(2)]
		[DisplayOrder( 007 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_country_ { get; set; }
		
		[ImportExportColumnName( "Employees Zip" ),Required,MaxLength(15)]
		[DisplayOrder( 008 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_ZIP_ { get; set; }
		
		[ImportExportColumnName( "Account Number" ), MaxLength(20)]
		[DisplayOrder( 009 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string Account_number_ { get; set; }
		
		/// <summary>
		/// Unlike in I_3921, the fair market value and the exercise prices here carry no Required
		/// mark, while the three dates do. All of them are nullable, so an absent value reads as
		/// null.
		/// </summary>
		[ImportExportColumnName( "Fmv Pershare Exercise Date" )]
		[DisplayOrder( 010 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		decimal? FMV_PerShare_exercise_date_ { get; set; }
		
		[ImportExportColumnName( "Date Option Exercised" ),Required]
		[DisplayOrder( 011 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		DateTime? Date_option_exercised_ { get; set; }
		
		[ImportExportColumnName( "Date Option Granted" ),Required]
		[DisplayOrder( 012 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		DateTime? Date_option_granted_ { get; set; }
		
		[ImportExportColumnName( "Corporations Name1" ),Required,MaxLength(40)]
		[DisplayOrder( 013 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_name1_ { get; set; }
		
		[ImportExportColumnName( "Corporations City" ),Required,MaxLength(40)]
		[DisplayOrder( 014 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_city_ { get; set; }
		
		[ImportExportColumnName( "Corporations State" ),Required,MaxLength(23)]
		[DisplayOrder( 015 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_state_ { get; set; }
		
		[ImportExportColumnName( "Corporations Country Code" ),Required,MaxLength(2)]
		[DisplayOrder( 016 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_country_code_ { get; set; }
		
		[ImportExportColumnName( "Corporations Zip Code" ),Required,MaxLength(15)]
		[DisplayOrder( 017 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_ZIP_code_ { get; set; }
		

		/// <summary>
		/// DisplayOrder 18, written without leading zeros, is the same integer as 018, so the
		/// sequence continues unbroken from 17 to 19.
		/// </summary>
		[ImportExportColumnName( "Corporations Telephone Number" ),Required,MaxLength(15)]
		[DisplayOrder( 18 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_telephone_number_ { get; set; }
		
		[ImportExportColumnName( "Corporations Tin" ),Required,MaxLength(11)]
		[DisplayOrder( 019 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_TIN_ { get; set; }
		
		/// <summary>
		/// The employee TIN is Required here, whereas I_3921 leaves its EMPLOYEES_TIN_ unmarked.
		/// Both are strings capped at 11 characters, so leading zeros are kept.
		/// </summary>
		[ImportExportColumnName( "Employees Tin" ),Required,MaxLength(11)]
		[DisplayOrder( 020 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_TIN_ { get; set; }
		
		/// <summary>
		/// Three decimal? price members coexist here: Exercise_price_paid_,
		/// Exercise_price_PerShare_ and Exercise_price_option_. The interface states no relation
		/// between them, and nothing here derives one from another.
		/// </summary>
		[ImportExportColumnName( "Exercise Price Paid" )]
		[DisplayOrder( 021 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		decimal? Exercise_price_paid_ { get; set; }
		
		[ImportExportColumnName( "Date Title Transferred" ),Required]
		[DisplayOrder( 022 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		DateTime? Date_title_transferred_ { get; set; }
		
		[ImportExportColumnName( "Exercise Price Pershare" )]
		[DisplayOrder( 023 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		decimal? Exercise_price_PerShare_ { get; set; }
		
		[ImportExportColumnName( "Exercise Price Option" )]
		[DisplayOrder( 024 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		decimal? Exercise_price_option_ { get; set; }
		
		/// <summary>
		/// Both corporation address lines are Required with a 40-character cap. The employee has a
		/// single EMPLOYEES_address_ member, not the EMPLOYEES_address_1_ name used in I_3921, so
		/// code handling both forms can't use one property name for both.
		/// </summary>
		[ImportExportColumnName( "Corporations Address1" ),Required,MaxLength(40)]
		[DisplayOrder( 025 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_address1_ { get; set; }
		
		[ImportExportColumnName( "Corporations Address2" ),Required,MaxLength(40)]
		[DisplayOrder( 026 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_address2_ { get; set; }

		[ImportExportColumnName( "Employees Address" ),Required,MaxLength(40)]
		[DisplayOrder( 027 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_address_ { get; set; }

		/// <summary>
		/// This member has no setter, so it can't be assigned through I_3922 and must be produced
		/// by the implementing type. Its Required mark and 60-character cap describe that produced
		/// value.
		/// </summary>
		[ImportExportColumnName( "Corporations City State Country Zip" ),Required,MaxLength(60)]
		[DisplayOrder( 28 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_city_state_country_zip { get;  }
		

		[ImportExportColumnName( "Employees City State Country Zip" ),Required,MaxLength(60)]
		[DisplayOrder( 29 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_city_state_country_zip { get;  }
		

		[ImportExportColumnName( "Corporations Email" ), MaxLength(250)]
		[DisplayOrder( 30 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string CORPORATIONS_email_ { get; set; }
		

		[ImportExportColumnName( "Employees Email" ), MaxLength(250)]
		[DisplayOrder( 31 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_email_ { get; set; }
		

		/// <summary>
		/// This is the last member, at DisplayOrder 32. It is optional and capped at 14 characters,
		/// like CORPORATIONS_phone_.
		/// </summary>
		[ImportExportColumnName( "Employees Phone" ), MaxLength(14)]
		[DisplayOrder( 32 ), PrintOrder( 000 )]
		[ImportExportExampleData( "" )]
		string EMPLOYEES_phone_ { get; set; }
		
	}//End of class

} //End of namespace
