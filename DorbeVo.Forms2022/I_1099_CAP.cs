using System;
using System.Collections.Generic;

namespace DorbeVo.Forms2022 {

	/// <summary>
	/// Data interface for the 1099-CAP tax form that will be imported from the data file.
	/// </summary>
	[DataInterface]
	[FormYear(2022)]
	[FormType("1099-CAP")]
	[ImportExportTitle("1099-CAP")]
	[DisplayOrder(15)] // Set to position 15 in the list.
	public interface I_1099_CAP : IId {

		List<string> StateFilingList();

		#region Form Details
		/// <summary>
		/// Optional block: this refers to if the form is a checkmarked voided corrected form.
		/// </summary>
		[ImportExportColumnName("Void")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		bool? VOID_ { get; set; }

		/// <summary>
		/// Required field: this refers to the phone number of the corporation.
		/// </summary>
		[ImportExportColumnName("Corporations Phone")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string CORPORATIONS_phone_ { get; set; }

		/// <summary>
		/// Optional block: this refers to if the form is a checkmarked corrected form.
		/// </summary>
		[ImportExportColumnName("Corrected")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		bool? CORRECTED_ { get; set; }

		/// <summary>
		/// Required field: this refers to the creditor's telephone number.
		/// </summary>
		[ImportExportColumnName("Creditors Telephone Number")]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string CREDITORS_telephone_number_ { get; set; }

		/// <summary>
		/// Optional field: This refers to the account number of the corporations form.
		/// </summary>
		[ImportExportColumnName("Account Number")]
		[DisplayOrder(3)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(20)]
		string Account_number_ { get; set; }
		/// <summary>
		/// Required field: this refers to the name of the corporation.
		/// </summary>
		[ImportExportColumnName("Corporations Name1")]
		[DisplayOrder(4)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string CORPORATIONS_Name1_ { get; set; }

		/// <summary>
		/// Required field: this refers to the state of the corporation.
		/// </summary>
		[ImportExportColumnName("Corporations State")]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(2)]
		string CORPORATIONS_state_ { get; set; }

		/// <summary>
		/// Required field: this refers to country code of the corporation's address.
		/// </summary>
		[ImportExportColumnName("Corporations Country Code")]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(2)]
		string CORPORATIONS_country_code_ { get; set; }

		/// <summary>
		/// Required field: this refers to the postal code of the corporation's address.
		/// </summary>
		[ImportExportColumnName("Corporations Zip Code")]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string CORPORATIONS_ZIP_code_ { get; set; }

		/// <summary>
		/// Optional Field: this refers to the tax id number for the shareholder
		/// </summary>
		[ImportExportColumnName("Shareholders Tin")]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(11)]
		string SHAREHOLDERS_TIN_ { get; set; }
		/// <summary>
		/// Required field: this refers to name of the shareholder.
		/// </summary>
		[ImportExportColumnName("Shareholders Name1")]
		[DisplayOrder(9)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string SHAREHOLDERS_Name1_ { get; set; }

		/// <summary>
		/// Optional field: this refers to additional name of the shareholder.
		/// </summary>
		[ImportExportColumnName("Shareholders Name2")]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
		string SHAREHOLDERS_Name2_ { get; set; }

		/// <summary>
		/// Required field: this refers to the city in the shareholder's address.
		/// </summary>
		[ImportExportColumnName("Shareholders City")]
		[DisplayOrder(11)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string SHAREHOLDERS_city_ { get; set; }

		/// <summary>
		/// Required field: this refers to country of the shareholder's address.
		/// </summary>
		[ImportExportColumnName("Shareholders Country")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(2)]
		string SHAREHOLDERS_country_ { get; set; }

		/// <summary>
		/// Required field: this refers to the postal code of the shareholder's address.
		/// </summary>
		[ImportExportColumnName("Shareholders Zip")]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string SHAREHOLDERS_ZIP_ { get; set; }

		/// <summary>
		/// Required field: this refers to the date of the shareholder's sale or exchange.
		/// </summary>
		[ImportExportColumnName("Date Sale Exchange")]
		[DisplayOrder(14)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		DateTime? Date_sale_exchange_ { get; set; }

		/// <summary>
		/// Required field: this refers to the tax id number of the corporation.  Formatted how
		/// all the other tax ID numbers are formatted (so XX-XXXXXXX, and so far only the EIN form is possible for this).
		/// Special characters are denied.
		/// </summary>
		[ImportExportColumnName("Corporations Tin")]
		[DisplayOrder(15)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(11)]
		string CORPORATIONS_TIN_ { get; set; }

		/// <summary>
		/// Optional field: this refers to total no. of shares exchanged by the Shareholder.
		/// Negatives are allowed, but no decimal numbers.
		/// </summary>
		[ImportExportColumnName("No Shares Exchange")]
		[DisplayOrder(16)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		int? No_shares_exchange_ { get; set; } // Not required, but would be recommended

		/// <summary>
		/// Optional field: this is used to display more text about the classes of stock surrendered by the shareholder.
		/// It is used for more room for the block 5 element.
		/// </summary>
		[ImportExportColumnName("Box5")]
		[DisplayOrder(17)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(60)]
		string Box5_ { get; set; }
		/// <summary>
		/// Optional field: this refers to the number and classes of stock exchanged by the Shareholder. For issues with the form's spacing,
		/// it is represented as a 60 character string to allow additional characters into Box5.
		/// </summary>
		[ImportExportColumnName("Classes Stock Exchange")]
		[DisplayOrder(18)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(60)]
		string Classes_stock_exchange_ { get; set; }

		/// <summary>
		/// Optional field: this refers to additional name of the corporation.
		/// </summary>
		[ImportExportColumnName("Corporations Name2")]
		[DisplayOrder(19)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
		string CORPORATIONS_Name2_ { get; set; }

		/// <summary>
		/// Required field: this refers to the city in the corporation's address.
		/// </summary>
		[ImportExportColumnName("Corporations City")]
		[DisplayOrder(20)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string CORPORATIONS_city_ { get; set; }

		/// <summary>
		/// Required field: this refers to the first address line in the corporation's address.
		/// </summary>
		[ImportExportColumnName("Corporations Address1")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string CORPORATIONS_address1_ { get; set; }

		/// <summary>
		/// Required field: this refers to the second address line in the corporation's address.
		/// </summary>
		[ImportExportColumnName("Corporations Address2")]
		[DisplayOrder(22)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string CORPORATIONS_address2_ { get; set; }
		/// <summary>
		/// Required field: this refers to the first address line of the shareholders address.
		/// </summary>
		[ImportExportColumnName("Shareholders Address1")]
		[DisplayOrder(23)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string SHAREHOLDERS_address1_ { get; set; }

		/// <summary>
		/// Required field: this refers to the second address line of the shareholders address.
		/// </summary>
		[ImportExportColumnName("Shareholders Address2")]
		[DisplayOrder(24)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string SHAREHOLDERS_address2_ { get; set; }

		/// <summary>
		/// Optional field: this refers to the amount of money paid by the shareholder in exchange for stock.
		/// </summary>
		[ImportExportColumnName("Aggregate Amount")]
		[DisplayOrder(25)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		decimal? Aggregate_amount_ { get; set; }

		/// <summary>
		/// Optional field: this refers to the form's corresponding tax year.
		/// </summary>
		[ImportExportColumnName("For Calendar Year")]
		[DisplayOrder(26)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(2)]
		string For_calendar_year_ { get; set; }
		/// <summary>
		/// Required field: this refers to state of the shareholder's address.
		/// </summary>
		[ImportExportColumnName("Shareholders State")]
		[DisplayOrder(27)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(23)]
		string SHAREHOLDERS_state_ { get; set; }

		/// <summary>
		/// Required field: this refers to the phone number of the shareholder.
		/// </summary>
		[ImportExportColumnName("Shareholders Phone")]
		[DisplayOrder(28)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string SHAREHOLDERS_phone_ { get; set; }
		/// <summary>
		/// Required field: this refers to the email of the shareholder.
		/// </summary>
		[ImportExportColumnName("Shareholders Email")]
		[DisplayOrder(29)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(250)]
		string SHAREHOLDERS_email_ { get; set; }

		/// <summary>
		/// Required field: this refers to the email of the corporation.
		/// </summary>
		[ImportExportColumnName("Corporations Email")]
		[DisplayOrder(30)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(250)]
		string CORPORATIONS_email_ { get; set; }

		/// <summary>
		/// Required field: this refers to the combined city, state, country and zip line of the corporation's address
		/// </summary>
		[ImportExportColumnName("Corporations City State Country Zip")]
		[DisplayOrder(31)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string CORPORATIONS_city_state_country_zip_ { get; }
		/// <summary>
		/// Required field: this refers to the combined city, state, country and zip line of the shareholder's address
		/// </summary>
		[ImportExportColumnName("Shareholders City State Country Zip")]
		[DisplayOrder(32)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string SHAREHOLDERS_city_state_country_zip_ { get; }
		#endregion
	}
}
