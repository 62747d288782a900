/*
 * Adds to partial Form1095B a helper that strips an underscore placed before a digit, and a static
 * string array.
 */
using System.Data.SqlClient;

using FireFormInterfaces;
using FireFormInterfaces.Forms2024;

namespace RalriTo.Forms2024
{
    public partial class Form1095B : IForm1095B, IId, IFormValidation, IFireFormPayer, IFireFormRecipient
    {

        private string StripLeadingUnderscore(string value)
        {
            // "_5x" becomes "5x", while "_a" and "_" are returned unchanged.
            return value.Length >= 2 && value[0] == '_' && char.IsDigit(value[1]) ? value[1..] : value;
        }
        static readonly string[] StateFiling =
        [
        ];


    }
}
