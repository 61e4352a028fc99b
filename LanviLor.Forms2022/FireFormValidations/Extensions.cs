using System;
using System.Globalization;
using System.Text.RegularExpressions;

namespace FireFormValidations
{
	/// <summary>
	/// Tests the form rules are written with. A blank value is null (or white space for text);
	/// zero is not blank.
	/// </summary>
	public static class Extensions
	{
		public static string Truncate(this string value, int length)
		{
			return value.Length <= length ? value : value.Substring(0, length);
		}

		public static bool IsEmpty(this string value) { return string.IsNullOrWhiteSpace(value); }
		public static bool IsEmpty(this decimal? value) { return !value.HasValue; }
		public static bool IsEmpty(this int? value) { return !value.HasValue; }

		/// <summary>
		/// Matches the invariant text of the number, so 5.000m is "5.000".
		/// </summary>
		public static bool IsMatch(this decimal? value, string pattern)
		{
			return value.HasValue && Regex.IsMatch(value.Value.ToString(CultureInfo.InvariantCulture), pattern);
		}

		public static bool IsMatch(this int value, string pattern)
		{
			return Regex.IsMatch(value.ToString(CultureInfo.InvariantCulture), pattern);
		}

		public static bool IsMatch(this string value, string pattern)
		{
			return value != null && Regex.IsMatch(value, pattern);
		}

		public static bool IsZero(this decimal? value) { return value == 0m; }
		public static bool IsTrue(this bool? value) { return value == true; }
		/// <summary>
		/// False when either side is blank.
		/// </summary>
		public static bool IsGreaterThan(this decimal? value, decimal? other) { return value > other; }
		public static bool IsEqual(this string value, string other) { return value == other; }
	}
}
