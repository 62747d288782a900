// Stand-in for the FireForm host SDK (FireFormValidations): the checks 004's validation calls.
using System;
using System.Globalization;
using System.Text.RegularExpressions;

namespace FireFormValidations
{
    public static class ValidationExtensions
    {
        public static bool IsEmpty(this string value) => string.IsNullOrWhiteSpace(value);
        public static bool IsEmpty(this DateTime? value) => !value.HasValue;
        public static bool IsTrue(this bool? value) => value == true;
        public static bool IsMatch(this string value, string pattern) => value != null && Regex.IsMatch(value, pattern);
        public static bool IsEqual(this string value, string other) => string.Equals(value, other, StringComparison.OrdinalIgnoreCase);
        public static bool IsValidState(this string value) => value.IsMatch("^(AL|AK|AZ|AR|CA|CO|CT|DE|DC|FL|GA|HI|ID|IL|IN|IA|KS|KY|LA|ME|MD|MA|MI|MN|MS|MO|MT|NE|NV|NH|NJ|NM|NY|NC|ND|OH|OK|OR|PA|RI|SC|SD|TN|TX|UT|VT|VA|WA|WV|WI|WY|AS|GU|PR|VI|AA|AE|AP|FM|MP|MH|PW)$");
        public static bool IsBetween(this DateTime? value, string from, string to) =>
            value.HasValue && value.Value.Date >= Parse(from) && value.Value.Date <= Parse(to);
        private static DateTime Parse(string date) => DateTime.ParseExact(date, "M-d-yyyy", CultureInfo.InvariantCulture);
    }
}
