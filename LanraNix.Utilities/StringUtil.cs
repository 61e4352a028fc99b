using System.Linq;

namespace LanraNix.Utilities
{
    /// <summary>
    /// Text helpers of the data-entry screens.
    /// </summary>
    public static class StringUtil
    {
        /// <summary>
        /// The answer of the last MyMsg.XMsgBox, as a MsgBoxResult value.
        /// </summary>
        public static int RetVar { get; set; }

        /// <summary>
        /// Nine digits are shown as an SSN (XXX-XX-XXXX) or, when isSsn is false, as an EIN
        /// (XX-XXXXXXX); any other text is returned trimmed.
        /// </summary>
        public static string GetFormattedTaxId(string taxId, bool isSsn)
        {
            string digits = new string((taxId ?? "").Where(char.IsDigit).ToArray());
            if (digits.Length != 9) return (taxId ?? "").Trim();
            return isSsn ? $"{digits.Substring(0, 3)}-{digits.Substring(3, 2)}-{digits.Substring(5)}" : $"{digits.Substring(0, 2)}-{digits.Substring(2)}";
        }

        public static string AlphaNumericOnly(string text)
        {
            return new string((text ?? "").Where(char.IsLetterOrDigit).ToArray());
        }
    }
}
