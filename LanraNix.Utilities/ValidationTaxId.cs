using System.Linq;

namespace LanraNix.Utilities
{
    /// <summary>
    /// Checks a taxpayer identification number by its nine digits.
    /// </summary>
    public static class ValidationTaxId
    {
        static readonly string[] InvalidSsns = { "123456789", "219099999", "078051120" };

        /// <summary>
        /// True when the number is a possible SSN (asSsn) or EIN (asEin). An SSN is not 666-XX-XXXX,
        /// 000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000, one of the numbers known as invalid, nor one digit
        /// nine times; an EIN is not one digit nine times and does not begin with 00.
        /// </summary>
        public static bool IsValidTaxId(string taxId, bool asSsn, bool asEin)
        {
            string digits = new string((taxId ?? "").Where(char.IsDigit).ToArray());
            if (digits.Length != 9 || digits.Distinct().Count() == 1) return false;
            bool ssn = !digits.StartsWith("666") && !digits.StartsWith("000") && digits.Substring(3, 2) != "00" && digits.Substring(5) != "0000" && !InvalidSsns.Contains(digits);
            bool ein = !digits.StartsWith("00");
            return (asSsn && ssn) || (asEin && ein);
        }
    }
}
