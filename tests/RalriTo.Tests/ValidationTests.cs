/// <summary>
/// Tests Validate on the shared good form and on broken copies. They check Success, the returned
/// Id, and a JSON report that maps each bad field to its message, flags the payer and recipient
/// sides separately, and includes the form.
/// </summary>
public class ValidationTests
{
    [Fact]
    public void GoodFormPasses()
    {
        var result = Forms.Good().Validate();
        // result.Json is the failure message, so a failing run shows the reported errors.
        Assert.True(result.Success, result.Json);
        Assert.Equal(7, result.Id);
    }

    [Fact]
    public void BadFormReportsEachFieldAndSide()
    {
        var form = Forms.Good();
        // A four-digit ZIP breaks the issuer side; an empty last name and the unknown code "Z"
        // break the recipient side.
        form.Issuer_Zipcode_ = "6270";
        form.Last_name_ = "";
        form.Origin_health_cover_ = "Z";
        var result = form.Validate();
        Assert.False(result.Success);
        Assert.Contains("\"Issuer_Zipcode_\":\"Please enter a valid ZIP code.\"", result.Json);
        Assert.Contains("\"Last_name_\":\"This field is required.\"", result.Json);
        Assert.Contains("\"Origin_health_cover_\":\"One of the following codes is required in box 8", result.Json);
        Assert.Contains("\"isPayerValid\":\"false\"", result.Json);
        Assert.Contains("\"isRecipientValid\":\"false\"", result.Json);
        Assert.Contains("\"form\":", result.Json);
    }

    [Fact]
    public void FormWithoutCoveredIndividualFails()
    {
        var form = Forms.Good();
        // Clearing every field of covered individual 1 leaves the form with no covered person.
        form.Covered_FirstName1_ = form.Covered_LastName1_ = form.Covered_SSN_TIN1_ = null;
        form.Covered_DOB1_ = null;
        form.Covered_all_12_months1_ = null;
        var result = form.Validate();
        Assert.False(result.Success);
        Assert.Contains("At least one covered individual", result.Json);
    }
}
