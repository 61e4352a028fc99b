/*
 * Builds one-line display strings from form fields by joining them with single spaces through
 * string.Format. Each formatter keeps its fields as settable strings that start empty, and Format
 * reads them at call time, so set the properties before calling it. Two formatters drop their last
 * field when it matches a value in their list; the rest always print every field. Empty fields
 * still leave their separating spaces: City "Austin", State "", Zip "78701" gives "Austin  78701".
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace DorbeVo.Forms2022
{
    public class CityStateZip___Do_not_useFormatter
    {
        private const string formatStr = "{0} {1} {2}";
        private const string format2Str = "";
        private List<string> conditionalValues = new List<string>();
        public CityStateZip___Do_not_useFormatter()
        {
            City = "";
            State = "";
            Zip = "";
        }

        public string City
        { get; set; }

        public string State
        { get; set; }

        public string Zip
        { get; set; }

        public string Format()
        {
            return string.Format(formatStr, City, State, Zip);
        }
    }

    public class CityStateZipCountryFormatter
    {
        private const string formatStr = "{0} {1} {2} {3}";
        private const string format2Str = "{0} {1} {2}";
        private List<string> conditionalValues = new List<string>() { "", "US" };
        public CityStateZipCountryFormatter()
        {
            City = "";
            State = "";
            Zip = "";
            Country = "";
        }

        public string City
        { get; set; }

        public string State
        { get; set; }

        public string Zip
        { get; set; }

        public string Country
        { get; set; }

        public string Format()
        {
            // List.Contains uses an exact, case-sensitive match, so only "" or "US" picks the
            // three-field output. For example, "US" gives "Austin TX 78701", "us" gives "Austin TX
            // 78701 us", and "CA" gives "Toronto ON M5V CA". A null Country is not in the list, so
            // it takes the four-field path and ends with a space.
            if (conditionalValues.Contains(Country))
            {
                return string.Format(format2Str, City, State, Zip);
            }
            else
            {
                return string.Format(formatStr, City, State, Zip, Country);
            }
        }
    }

    public class FullNameFormatter
    {
        private const string formatStr = "{0} {1} {2} {3}";
        private const string format2Str = "{0} {1} {2}";
        private List<string> conditionalValues = new List<string>() { "" };
        public FullNameFormatter()
        {
            First = "";
            Middle = "";
            Last = "";
            Suffix = "";
        }

        public string First
        { get; set; }

        public string Middle
        { get; set; }

        public string Last
        { get; set; }

        public string Suffix
        { get; set; }

        public string Format()
        {
            // Only an empty Suffix is left out. A null Suffix takes the four-field path and leaves
            // a trailing space after Last.
            if (conditionalValues.Contains(Suffix))
            {
                return string.Format(format2Str, First, Middle, Last);
            }
            else
            {
                return string.Format(formatStr, First, Middle, Last, Suffix);
            }
        }
    }

    public class FullStreetAddressFormatter
    {
        /// <summary>
        /// The placeholders are reversed, so Street1 prints first: Street2 "Apt 4" and Street1 "12
        /// Main St" give "12 Main St Apt 4".
        /// </summary>
        private const string formatStr = "{1} {0}";
        private const string format2Str = "";
        private List<string> conditionalValues = new List<string>();
        public FullStreetAddressFormatter()
        {
            Street2 = "";
            Street1 = "";
        }

        public string Street2
        { get; set; }

        public string Street1
        { get; set; }

        public string Format()
        {
            return string.Format(formatStr, Street2, Street1);
        }
    }

    public class SBACityStateZipCountryFormatter
    {
        private const string formatStr = "{0} {1} {2} {3}";
        private const string format2Str = "";
        private List<string> conditionalValues = new List<string>() { };
        public SBACityStateZipCountryFormatter()
        {
            City = "";
            State = "";
            Country = "";
            Zip = "";
        }

        public string City
        { get; set; }

        public string State
        { get; set; }

        public string Country
        { get; set; }

        public string Zip
        { get; set; }

        public string Format()
        {
            // Country comes before Zip here, unlike CityStateZipCountryFormatter, and no value
            // suppresses it, so "Austin TX US 78701" is printed as is.
            return string.Format(formatStr, City, State, Country, Zip);
        }
    }
}
