/*
 * Declares the data contract for one 5498-SA record, plus the selection enums used by this and
 * related form types. Each property carries attributes giving its import/export column title,
 * display and print order, and sample data. Some properties also carry DataAnnotations rules:
 * Required, and MaxLength for string length. Implementing classes hold the values, and
 * DataAnnotations validation reads these rules through the interface members. Two combined
 * location properties are read-only here, so implementers must produce their values.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace DorbeVo.Forms2022
{
	#region Data Interface

	/// <summary>
	/// This is a data interface
	/// </summary>
	[DataInterface]
	[FormYear(2022)]
	[FormType("5498-SA")]
	[ImportExportTitle("5498-SA")]
	[DisplayOrder(26)]
	public interface I_5498_SA : IId
	{ 
		List<string> StateFilingList();
		#region Action Fields

		/// <summary>
		/// Nullable bool gives three states: null (never set), false and true. Null and false are
		/// therefore different stored values.
		/// </summary>
		[ImportExportColumnName("Void")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		bool? VOID_
		{
			get;
			set;
		}
		#endregion
		/// <summary>
		/// Not Required, so null or empty passes validation. Its MaxLength of 14 differs from the
		/// 15 allowed for TRUSTEES_telephone_number_.
		/// </summary>
		[ImportExportColumnName("Trustees Phone")]
		[DisplayOrder(0)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(14)]
		string TRUSTEES_phone_
		{
			get;
			set;
		}
		[ImportExportColumnName("Corrected")]
		[DisplayOrder(1)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		bool? CORRECTED_
		{
			get;
			set;
		}
		/// <summary>
		/// By default, DataAnnotations Required rejects null, empty and whitespace-only strings.
		/// MaxLength skips null, so only Required catches a missing name.
		/// </summary>
		[ImportExportColumnName("Trustees Name1")]
		[DisplayOrder(2)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string TRUSTEES_Name1_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees Name2")]
		[DisplayOrder(3)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
		string TRUSTEES_Name2_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees Address 1")]
		[DisplayOrder(4)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string TRUSTEES_address_1_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees Address 2")]
		[DisplayOrder(5)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
		string TRUSTEES_address_2_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees City")]
		[DisplayOrder(6)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string TRUSTEES_city_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees State")]
		[DisplayOrder(7)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(23)]
		string TRUSTEES_state_
		{
			get;
			set;
		}
		/// <summary>
		/// Required together with MaxLength(2) means validation passes only a non-blank value of
		/// one or two characters.
		/// </summary>
		[ImportExportColumnName("Trustees Country Code")]
		[DisplayOrder(8)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(2)]
		string TRUSTEES_country_code_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees Zip Code")]
		[DisplayOrder(9)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string TRUSTEES_ZIP_code_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees Telephone Number")]
		[DisplayOrder(10)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string TRUSTEES_telephone_number_
		{
			get;
			set;
		}
		[ImportExportColumnName("Trustees Tin")]
		[DisplayOrder(11)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(11)]
		string TRUSTEES_TIN_
		{
			get;
			set;
		}
		/// <summary>
		/// Unlike TRUSTEES_TIN_, this has no Required, so a record without a participant TIN still
		/// validates.
		/// </summary>
		[ImportExportColumnName("Participants Tin")]
		[DisplayOrder(12)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(11)]
		string PARTICIPANTS_TIN_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Name1")]
		[DisplayOrder(13)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string PARTICIPANTS_Name1_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Name2")]
		[DisplayOrder(14)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(40)]
		string PARTICIPANTS_Name2_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Address 1")]
		[DisplayOrder(15)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string PARTICIPANTS_address_1_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants City")]
		[DisplayOrder(16)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(40)]
		string PARTICIPANTS_city_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants State")]
		[DisplayOrder(17)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(23)]
		string PARTICIPANTS_state_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Country")]
		[DisplayOrder(18)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(2)]
		string PARTICIPANTS_country_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Zip")]
		[DisplayOrder(19)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(15)]
		string PARTICIPANTS_ZIP_
		{
			get;
			set;
		}
		[ImportExportColumnName("Account Number")]
		[DisplayOrder(20)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(20)]
		string Account_number_
		{
			get;
			set;
		}
		/// <summary>
		/// These amounts are nullable and not Required, so null means nothing was entered, which is
		/// kept apart from an explicit 0.
		/// </summary>
		[ImportExportColumnName("Total Contributions Made 2018")]
		[DisplayOrder(21)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		decimal? Total_contributions_made_2018_
		{
			get;
			set;
		}
		[ImportExportColumnName("Archer Msa Made 2018")]
		[DisplayOrder(22)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		decimal? Archer_MSA_made_2018_
		{
			get;
			set;
		}
		/// <summary>
		/// Required on a nullable decimal fails only on null. A value of 0 passes validation.
		/// </summary>
		[ImportExportColumnName("Fmv")]
		[DisplayOrder(23)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		decimal? FMV_
		{
			get;
			set;
		}
		/// <summary>
		/// This enum property is not nullable, so an unset value is
		/// default(e_5498_SAType_of_account_), which is 0, which is NoSelection.
		/// </summary>
		[ImportExportColumnName("Type Of Account")]
		[DisplayOrder(24)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		e_5498_SAType_of_account_ Type_of_account_
		{
			get;
			set;
		}
		[ImportExportColumnName("Rollover Contributions")]
		[DisplayOrder(25)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		decimal? Rollover_contributions_
		{
			get;
			set;
		}
		[ImportExportColumnName("Total Contrib 2019")]
		[DisplayOrder(26)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		decimal? Total_contrib_2019_
		{
			get;
			set;
		}

		/// <summary>
		/// Getter only, so callers cannot assign it through the interface. Required and
		/// MaxLength(60) apply to whatever the implementer returns, for example a value built from
		/// the separate trustee city, state, country and ZIP fields.
		/// </summary>
		[ImportExportColumnName("Trustees City State Country Zip")]
		[DisplayOrder(27)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string TRUSTEES_city_state_country_zip_
		{
			get;
		}
		[ImportExportColumnName("Participants City State Country Zip")]
		[DisplayOrder(28)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[Required]
		[MaxLength(60)]
		string PARTICIPANTS_city_state_country_zip_
		{
			get;
		}
		[ImportExportColumnName("Trustees Email")]
		[DisplayOrder(29)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(250)]
		string TRUSTEES_email_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Email")]
		[DisplayOrder(30)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(250)]
		string PARTICIPANTS_email_
		{
			get;
			set;
		}
		[ImportExportColumnName("Participants Phone")]
		[DisplayOrder(31)]
		[PrintOrder(0)]
		[ImportExportExampleData("")]
		[MaxLength(14)]
		string PARTICIPANTS_phone_
		{
			get;
			set;
		}
	}

	#endregion

	#region Enums for 5498-SA
	
	/// <summary>
	/// Every enum here puts NoSelection first, so it has value 0. Any field or array element of
	/// these types that is never assigned therefore reads as NoSelection.
	/// </summary>
	public enum e_1099_LTCType_Payments_
	{
		NoSelection, // In case there is no selection
		Reimbursed_amount,
		Per_diem,
	}

	public enum e_1099_QDistribution_from_
	{
		NoSelection, // In case there is no selection
		Private,
		State,
		Coverdell_ESA,
	}
	
	/// <summary>
	/// These members match e_5498_SAType_of_account_ name for name and value for value (HSA = 1,
	/// Archer_MSA = 2, MA_MSA = 3). An integer cast between the two types therefore keeps the same
	/// account kind. Reordering either enum would break that.
	/// </summary>
	public enum e_1099_SAType_of_account_
	{
		NoSelection, // In case there is no selection
		HSA,
		Archer_MSA,
		MA_MSA,
	}
	
	public enum e_5498Type_of_account_
	{
		NoSelection, // In case there is no selection
		IRA,
		SEP,
		SIMPLE,
		Roth_IRA,
	}
	
	/// <summary>
	/// Inserting a member before MA_MSA would shift later numeric values. Any stored or exported
	/// numbers for this enum would then decode to a different member.
	/// </summary>
	public enum e_5498_SAType_of_account_
	{
		NoSelection, // In case there is no selection
		HSA,
		Archer_MSA,
		MA_MSA,
	}

	#endregion
}
