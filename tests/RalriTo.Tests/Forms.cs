/// <summary>
/// Builds a fully filled 1095-B form with one covered individual that passes validation. Each call
/// returns a new instance, so tests can change fields freely.
/// </summary>
static class Forms
{
    /// <summary>
    /// The issuer state is lower-case "il", and PrintTests expects "IL" in the printed issuer
    /// field.
    /// </summary>
    public static Form1095B Good() => new Form1095B
    {
        Id = 7, Issuer_EIN_ = "12-3456789", Issuer_Name_ = "Acme Health Plan", Issuer_Address_ = "100 Main St",
        Issuer_City_town_ = "Springfield", Issuer_State_province_ = "il", Issuer_Country_code_ = "US", Issuer_Zipcode_ = "62701",
        SsnTin = "123-45-6789", First_name_ = "Jane", Last_name_ = "Doe", Responsible_Address_ = "200 Oak Ave",
        Responsible_City_town_ = "Springfield", Responsible_State_province_ = "IL", Responsible_Country_code_ = "US",
        Responsible_Zipcode_ = "62702", Origin_health_cover_ = "B",
        Covered_FirstName1_ = "Jane", Covered_LastName1_ = "Doe",
        Covered_DOB1_ = new DateTime(1980, 1, 15), Covered_all_12_months1_ = true,
    };
}
