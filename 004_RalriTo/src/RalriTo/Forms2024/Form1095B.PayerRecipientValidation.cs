/*
 * Checks a 1095-B form's payer and recipient fields for required values and formats, adding a
 * ValidatorResult to _formErrors for each rule that fails. PayerValidation and RecipientValidation
 * each run a fixed sequence of ValidateTrue calls. Each call pairs a failure condition and a
 * message with a field key built by PayerToField or RecipientToField. No check stops the sequence,
 * so every failing rule is reported. Format checks are guarded by a non-empty test, so an empty
 * required field gets only the "required" error. Errors pile up in the shared _formErrors list,
 * which nothing here clears.
 */
using FireFormInterfaces;
using FireFormValidations;
using FireFormInterfaces.Forms2024;

namespace RalriTo.Forms2024
{
    public partial class Form1095B : IForm1095B
    {
        /// <summary>
        /// Seven payer fields are required (TIN, name, street, country, state, city, postal code).
        /// Phone and email are optional and are format-checked only when present.
        /// </summary>
        private void PayerValidation(IFireFormPayer payer)
        {
            ValidateTrue(payer.TinNumber.IsEmpty(),                                                         "This field is required.",      PayerToField("TinNumber"));
            ValidateTrue(payer.Name.IsEmpty(),                                                              "This field is required.",      PayerToField("Name"));
            // Because of the guard, the ^$ alternative never matters here. "Smith & Sons, Inc."
            // passes, while "Smith #2" fails on the '#'.
            ValidateTrue(!payer.Name.IsEmpty() && !payer.Name.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"),         "Payer name may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.", PayerToField("Name"));
            ValidateTrue(payer.StreetAddress.IsEmpty(),                                                     "This field is required.",      PayerToField("StreetAddress"));
            // After trimming, an address made only of zeros, such as " 000 ", is rejected.
            ValidateTrue(!payer.StreetAddress.IsEmpty() && payer.StreetAddress.Trim().IsMatch(@"^[0]+$"),   "Please enter a valid Address.",  PayerToField("StreetAddress"));
            ValidateTrue(payer.Country.IsEmpty(),                                                           "This field is required.",      PayerToField("Country"));
            // The pattern is anchored at both ends, so "USA" fails and only "US" passes.
            ValidateTrue(!payer.Country.IsEmpty() && !payer.Country.IsMatch("^(US)$"),                      "Only US is accepted for Payer country.", PayerToField("Country"));
            ValidateTrue(payer.State.IsEmpty(),                                                             "This field is required.",      PayerToField("State"));
            // Besides the states, the list accepts DC, territories such as PR and GU, and the
            // military codes AA, AE and AP.
            ValidateTrue(!payer.State.IsEmpty() && !payer.State.IsMatch(@"^(AL|AK|AZ|AR|CA|CO|CT|DE|DC|FL|GA|HI|ID|IL|IN|IA|KS|KY|LA|ME|MD|MA|MI|MN|MS|MO|MT|NE|NV|NH|NJ|NM|NY|NC|ND|OH|OK|OR|PA|RI|SC|SD|TN|TX|UT|VT|VA|WA|WV|WI|WY|AS|GU|PR|VI|AA|AE|AP|FM|MP|MH|PW)$"), "Please enter a valid state code.",   PayerToField("State"));
            ValidateTrue(payer.City.IsEmpty(),                                                              "This field is required.",      PayerToField("City"));
            ValidateTrue(!payer.City.IsEmpty() && !payer.City.Trim().IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"),  "Please enter a valid City.",     PayerToField("City"));
            ValidateTrue(payer.PostalCode.IsEmpty(),                                                        "This field is required.",      PayerToField("PostalCode"));
            // When this instance also implements I_1042_S, the payer ZIP format is skipped and
            // only its presence is required.
            if (!(this is I_1042_S))
            {
                // Accepts "12345", "123456789" and "12345-6789". "1234-5678" fails because the
                // first group must be five digits.
                ValidateTrue(!payer.PostalCode.IsEmpty() && !payer.PostalCode.IsMatch(@"^(\d{5})$|^(\d{9})$|^(\d{5})-(\d{4})$"), "Please enter a valid ZIP code.", PayerToField("PostalCode"));
            }
            // The area code may be in parentheses, followed by an optional hyphen and spaces.
            // "(555) 123-4567" and "5551234567" pass, while "555.123.4567" fails on the dots.
            ValidateTrue(!payer.PhoneNumber.IsEmpty() && !payer.PhoneNumber.IsMatch(@"^\(?\d{3}\)?-? *\d{3}-? *-?\d{4}$"), "Please enter a valid phone number.", PayerToField("PhoneNumber"));
            ValidateTrue(!payer.Email.IsEmpty() && !payer.Email.IsMatch("^.+@[a-zA-Z0-9-]+\\.[a-zA-Z0-9-.]+$"), "Please enter a valid email.", PayerToField("Email"));
        }

        /// <summary>
        /// Unlike the payer, the recipient may have any listed country. State and postal code are
        /// required for every country, but their formats are checked only when the country is US.
        /// </summary>
        private void RecipientValidation(IFireFormRecipient recipient)
        {
            ValidateTrue(!recipient.FirstName.IsEmpty()  && !recipient.FirstName.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"),         "Recipient first name may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.",   RecipientToField("FirstName"));
            ValidateTrue(recipient.LastName.IsEmpty(),                                                                          "This field is required.", RecipientToField("LastName"));
            ValidateTrue(!recipient.LastName.IsEmpty()   && !recipient.LastName.IsMatch( @"^[a-zA-Z0-9,.&'\- ]*$|^$"),         "Recipient last name may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.",   RecipientToField("LastName"));
            // Only letters are allowed, so "A." fails on the period.
            ValidateTrue(!recipient.MiddleName.IsEmpty() && !recipient.MiddleName.IsMatch(@"^[a-zA-Z]*$|^$"),                  "Recipient's Middle Initial may only contain 1 alpha character.",                                       RecipientToField("MiddleName"));
            ValidateTrue(!recipient.Suffix.IsEmpty()     && !recipient.Suffix.IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"),             "Recipient suffix may only contain A-Z, 0-9, hyphens, apostrophes, period, comma, and ampersand.",      RecipientToField("Suffix"));
            ValidateTrue(recipient.StreetAddress1.IsEmpty(),                                                                    "This field is required.",  RecipientToField("StreetAddress1"));
            ValidateTrue(!recipient.StreetAddress1.IsEmpty() && recipient.StreetAddress1.Trim().IsMatch(@"^[0]+$"),             "Please enter a valid Address.",  RecipientToField("StreetAddress1"));
            ValidateTrue(recipient.Country.IsEmpty(),                                                                           "This field is required.",  RecipientToField("Country"));
            // The country is checked against a fixed list of two-letter codes. Both "US" and "CA"
            // are in it.
            ValidateTrue(!recipient.Country.IsEmpty()    && !recipient.Country.IsMatch("^(AF|AX|AL|AG|AQ|AN|AO|AV|AY|AC|AR|AM|AA|AT|AS|AU|AJ|BF|BA|FQ|BG|BB|BO|BE|BH|BN|BD|BT|BL|BK|BC|BV|BR|IO|VI|BX|BU|UV|BM|BY|CB|CM|CA|CV|CJ|CT|CD|CI|CH|KT|IP|CK|CO|CN|CF|CG|CW|CR|CS|IV|HR|CU|UC|CY|EZ|DA|DX|DJ|DO|DR|TT|EC|EG|ES|EK|ER|EN|ET|FK|FO|FM|FJ|FI|FR|FP|FS|GB|GA|GG|GM|GH|GI|GR|GL|GJ|GQ|GT|GK|GV|PU|GY|HA|HM|VT|HO|HK|HQ|HU|IC|IN|ID|IR|IZ|EI|IS|IT|JM|JN|JA|DQ|JE|JQ|JO|KZ|KE|KQ|KR|KN|KS|KV|KU|KG|LA|LG|LE|LT|LI|LY|LS|LH|LU|MC|MK|MA|MI|MY|MV|ML|MT|IM|RM|MR|MP|MF|MX|MQ|MD|MN|MG|MJ|MH|MO|MZ|WA|NR|BQ|NP|NL|NC|NZ|NU|NG|NI|NE|NF|CQ|NO|MU|OC|PK|PS|LQ|PM|PP|PF|PA|PE|RP|PC|PL|PO|RQ|QA|RO|RS|RW|TB|RN|WS|SM|TP|SA|SG|RI|SE|SL|SN|NN|LO|SI|BP|SO|SF|SX|SP|PG|CE|SH|SC|ST|SB|VC|SU|NS|SV|WZ|SW|SZ|SY|TW|TI|TZ|TH|TO|TL|TN|TD|TS|TU|TX|TK|TV|UG|UP|AE|UK|US|UY|UZ|NH|VE|VM|VQ|WQ|WF|WI|YM|ZA|ZI|OD)$"), "Please enter a valid country code.", RecipientToField("Country"));
            ValidateTrue(recipient.State.IsEmpty(),                                                                             "This field is required.",  RecipientToField("State"));
            // The state list is applied only when Country is "US". For another country, such as
            // "CA", any non-empty state passes.
            ValidateTrue(!recipient.Country.IsEmpty() && recipient.Country.IsEqual("US") && !recipient.State.IsEmpty() && !recipient.State.IsMatch(@"^(AL|AK|AZ|AR|CA|CO|CT|DE|DC|FL|GA|HI|ID|IL|IN|IA|KS|KY|LA|ME|MD|MA|MI|MN|MS|MO|MT|NE|NV|NH|NJ|NM|NY|NC|ND|OH|OK|OR|PA|RI|SC|SD|TN|TX|UT|VT|VA|WA|WV|WI|WY|AS|GU|PR|VI|AA|AE|AP|FM|MP|MH|PW)$"),        "Please enter a valid state code.",  RecipientToField("State"));
            ValidateTrue(recipient.City.IsEmpty(),                                                                              "This field is required.",  RecipientToField("City"));
            ValidateTrue(!recipient.City.IsEmpty()       && !recipient.City.Trim().IsMatch(@"^[a-zA-Z0-9,.&'\- ]*$|^$"),        "Please enter a valid City.",  RecipientToField("City"));
            ValidateTrue(recipient.PostalCode.IsEmpty(),                                                                        "This field is required.",  RecipientToField("PostalCode"));
            if (!(this is I_1042_S))
            {
                // The ZIP format is checked only when the form is not an I_1042_S and the
                // recipient country is "US". Both conditions must hold.
                ValidateTrue(!recipient.Country.IsEmpty() && recipient.Country.IsEqual("US") && !recipient.PostalCode.IsEmpty() && !recipient.PostalCode.IsMatch(@"^(\d{5})$|^(\d{9})$|^(\d{5})-(\d{4})$"), "Please enter a valid ZIP code.", RecipientToField("PostalCode"));
            }
            ValidateTrue(!recipient.PhoneNumber.IsEmpty() && !recipient.PhoneNumber.IsMatch(@"^\(?\d{3}\)?-? *\d{3}-? *-?\d{4}$"), "Please enter a valid phone number.", RecipientToField("PhoneNumber"));
            ValidateTrue(!recipient.Email.IsEmpty() && !recipient.Email.IsMatch("^.+@[a-zA-Z0-9-]+\\.[a-zA-Z0-9-.]+$"), "Please enter a valid email.", RecipientToField("Email"));
        }

        /// <summary>
        /// The condition describes the failure. When it is true, one ValidatorResult with the same
        /// message is added for each field key. If no keys are passed, nothing is recorded even
        /// when the condition holds.
        /// </summary>
        private void ValidateTrue(bool trueExpression, string message, params string[] fields)
        {
            if (trueExpression)
            {
                foreach (var value in fields)
                {
                    _formErrors.Add(new ValidatorResult(false, message, value));
                }
            }
        }
        /// <summary>
        /// Mirror of ValidateTrue: errors are recorded when the expression is false, again one
        /// result per field key.
        /// </summary>
        private void ValidateFalse(bool falseExpression, string message, params string[] fields)
        {
            if (!falseExpression)
            {
                foreach (var value in fields)
                {
                    _formErrors.Add(new ValidatorResult(false, message, value));
                }
            }
        }
    }
}
