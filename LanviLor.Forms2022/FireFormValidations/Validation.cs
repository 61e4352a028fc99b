using System;
using System.Linq;

namespace FireFormValidations
{
	/// <summary>
	/// A record that checks its own fields.
	/// </summary>
	public interface IFormValidation
	{
		ValidationResult Validate();
	}

	/// <summary>
	/// The payer's part of a form, under the names the IPayer attributes use.
	/// </summary>
	public interface IFireFormPayer
	{
		string TinNumber { get; set; }
		string Name { get; set; }
		string StreetAddress { get; set; }
		string StreetAddress2 { get; set; }
		string City { get; set; }
		string State { get; set; }
		string Country { get; set; }
		string PostalCode { get; set; }
		string PhoneNumber { get; set; }
		string Email { get; set; }
	}

	/// <summary>
	/// The recipient's part of a form, under the names the IRecipient attributes use.
	/// </summary>
	public interface IFireFormRecipient
	{
		string TinNumber { get; set; }
		string FirstName { get; set; }
		string LastName { get; set; }
		string StreetAddress1 { get; set; }
		string StreetAddress2 { get; set; }
		string City { get; set; }
		string State { get; set; }
		string Country { get; set; }
		string PostalCode { get; set; }
		string PhoneNumber { get; set; }
		string Email { get; set; }
		string MiddleName { get; set; }
		string Suffix { get; set; }
	}

	/// <summary>
	/// The outcome of one rule for one field.
	/// </summary>
	public class ValidatorResult
	{
		public ValidatorResult(bool isValid, string message, string field)
		{
			IsValid = isValid;
			Message = message;
			Field = field;
		}

		public bool IsValid { get; }
		public string Message { get; }
		public string Field { get; }
	}

	/// <summary>
	/// The outcome of validating one record: Errors is the text Validate builds.
	/// </summary>
	public class ValidationResult
	{
		public ValidationResult(long id, bool isValid, string errors)
		{
			Id = id;
			IsValid = isValid;
			Errors = errors;
		}

		public long Id { get; }
		public bool IsValid { get; }
		public string Errors { get; }
	}

	/// <summary>
	/// Rules shared by the forms.
	/// </summary>
	public static class Validators
	{
		private static readonly string[] PayerStates = { "AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY", "AS", "GU", "PR", "VI", "AA", "AE", "AP", "FM", "MP", "MH", "PW" };

		/// <summary>
		/// Passes when the value is one of the payer state codes; a blank value fails.
		/// </summary>
		public static ValidatorResult Payer_States(string value, string fieldName)
		{
			return new ValidatorResult(PayerStates.Contains(value), "Please enter a valid state code.", fieldName);
		}
	}
}
