''' <summary>
''' SQL and prompt texts the view uses directly; values are bound as SQLite parameters
''' (@CountryCode, @StateCode, @RecipientId, @FilerId, @IsDelete).
''' </summary>
Partial Public Class QueryBuilder

    Private Const AcaExcludedCountries As String = "('AS', 'GU', 'MP', 'PR', 'VI')"

    Private Shared ReadOnly FormTablesByRecipient As String() = {
        "IrsFormData1095B", "IrsFormData1095C", "IrsFormData1098", "IrsFormData1098E", "IrsFormData1098T",
        "IrsFormData1099A", "IrsFormData1099b", "IrsFormData1099C", "IrsFormData1099Cap", "IrsFormData1099Div",
        "IrsFormData1099G", "IrsFormData1099Int", "IrsFormData1099Ltc", "IrsFormData1099Misc", "IrsFormData1099Nec",
        "IrsFormData1099Oid", "IrsFormData1099Patr", "IrsFormData1099Q", "IrsFormData1099R", "IrsFormData1099S",
        "IrsFormData1099Sa", "IrsFormData3921", "IrsFormData3922", "IrsFormData5498", "IrsFormData5498Esa",
        "IrsFormData5498Sa", "IrsFormDataW2", "IrsFormDataW2C", "IrsFormDataW2G"}

    Private Shared ReadOnly FormTablesByFiler As String() = {
        "IrsFormData1094B", "IrsFormData1094C", "IrsFormData1096", "IrsFormDataW3", "IrsFormDataW3C"}

    Public Shared Function GetPreparer() As String
        Return "SELECT Preparer.*, SoftwareProductKey.PartnerSite FROM Preparer
                LEFT JOIN SoftwareProductKey ON SoftwareProductKey.CodeNumber = Preparer.ProductKey
                ORDER BY Preparer.Id;"
    End Function

    Public Shared Function GetCountryList() As String
        Return "SELECT Code, Name FROM lkupCountry ORDER BY Name;"
    End Function

    Public Shared Function GetCountryName() As String
        Return "SELECT Code, Name FROM lkupCountry WHERE Code = @CountryCode;"
    End Function

    Public Shared Function GetAcaCountryCode() As String
        Return "SELECT Code, Name FROM lkupCountry WHERE Code NOT IN " & AcaExcludedCountries & " ORDER BY Name;"
    End Function

    Public Shared Function GetAcaCountryName() As String
        Return "SELECT Code, Name FROM lkupCountry WHERE Code = @CountryCode AND Code NOT IN " & AcaExcludedCountries & ";"
    End Function

    Public Shared Function GetAcaSelfCountryName() As String
        Return "SELECT Name FROM lkupCountry WHERE Code = @CountryCode AND Code NOT IN " & AcaExcludedCountries & ";"
    End Function

    Public Shared Function GetUsStateCodeList() As String
        Return "SELECT StateOrProvinceCode, Name FROM lkupStateOrProvince WHERE CountryCode = 'US' ORDER BY StateOrProvinceCode;"
    End Function

    Public Shared Function GetUSstateRecordByCode() As String
        Return "SELECT StateOrProvinceCode, Name FROM lkupStateOrProvince WHERE CountryCode = 'US' AND StateOrProvinceCode = @StateCode;"
    End Function

    Public Shared Function GetW298TFormByRecipient() As String
        Return "SELECT (SELECT COUNT(*) FROM IrsFormDataW2 WHERE RecipientId = @RecipientId) +
                       (SELECT COUNT(*) FROM IrsFormData1098T WHERE RecipientId = @RecipientId) AS W298tcount;"
    End Function

    Public Shared Function Delete1094B() As String
        Return "DELETE FROM IrsFormData1094B WHERE FilerId = @FilerId;"
    End Function

    Public Shared Function Delete1094C() As String
        Return "DELETE FROM IrsFormData1094C WHERE FilerId = @FilerId;"
    End Function

    Public Shared Function DeleteAllFormsByFiler() As String
        Return String.Concat(FormTablesByRecipient.Select(Function(t) $"DELETE FROM {t} WHERE RecipientId IN (SELECT Id FROM Recipient WHERE FilerId = @FilerId);")) &
               String.Concat(FormTablesByFiler.Select(Function(t) $"DELETE FROM {t} WHERE FilerId = @FilerId;"))
    End Function

    Public Shared Function UpdateRecipientEntity() As String
        Return "UPDATE BusinessEntity SET CompIsSelfComp = @IsDelete
                WHERE Id IN (SELECT RecipientEntityId FROM Recipient WHERE FilerId = @FilerId);"
    End Function

    Public Shared Function DeleteRecipientsOfFiler() As String
        Return "DELETE FROM Recipient WHERE FilerId = @FilerId;"
    End Function

    Public Shared Function UpdateNullValueBusinessEntity() As String
        Return "UPDATE BusinessEntity SET EntityName2 = NULLIF(TRIM(EntityName2), ''), PersNameMiddle = NULLIF(TRIM(PersNameMiddle), ''),
                PersNameSuffix = NULLIF(TRIM(PersNameSuffix), ''), AddressStreetLine2 = NULLIF(TRIM(AddressStreetLine2), ''),
                CompOfficeCode = NULLIF(TRIM(CompOfficeCode), ''), Fax = NULLIF(TRIM(Fax), ''), EMail = NULLIF(TRIM(EMail), '');"
    End Function

    Public Shared Function UpdateRecipientDescription() As String
        Return "UPDATE BusinessEntity SET Description = '' WHERE Description = '???';"
    End Function

    Public Shared Function StrDataEditedNew() As String
        Return "Do you want to create the new {0} form for the recipient selected in the list of forms ready for filing?" & vbCrLf & vbCrLf &
               "Yes: a new form for that recipient. No: a blank new form."
    End Function

    Public Shared Function StrDataEditedUpdate() As String
        Return "The changes to this form have not been saved. Do you want to go back and save them?"
    End Function

End Class
