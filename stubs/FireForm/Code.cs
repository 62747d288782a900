// Stand-in for the FireForm host SDK (FireFormCode): the text formatters 004 calls.
using System.Linq;

namespace FireFormCode
{
    public class FullStreetAddressFormatter
    {
        public string Street1 { get; set; }
        public string Street2 { get; set; }
        public string Format() => Join(", ", Street1, Street2);
        internal static string Join(string separator, params string[] parts) => string.Join(separator, parts.Where(p => !string.IsNullOrWhiteSpace(p)).Select(p => p.Trim()));
    }

    public class CityStateZipCountryFormatter
    {
        public string City { get; set; }
        public string State { get; set; }
        public string Zip { get; set; }
        public string Country { get; set; }
        public string Format() => FullStreetAddressFormatter.Join(", ", City, FullStreetAddressFormatter.Join(" ", State, Zip), Country);
    }

    public class FullNameFormatter
    {
        public string First { get; set; }
        public string Middle { get; set; }
        public string Last { get; set; }
        public string Suffix { get; set; }
        public string Format() => FullStreetAddressFormatter.Join(" ", First, Middle, Last, Suffix);
    }
}
