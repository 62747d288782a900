Partial Public Class QueryBuilder

    ''' <summary>
    ''' The rows the Excel import refused (ExcelErrors) with their payer: Id is the payer (Filer) id, FEDERALID its
    ''' encrypted tax id. The import error list and its report read it. Run on the first start with the other view scripts.
    ''' </summary>
    Public Shared Function CreateViewExcelErrors() As String
        Return "DROP VIEW vwExcelErrors;
        CREATE VIEW vwExcelErrors AS
            SELECT f.Id AS Id, COALESCE(NULLIF(be.EntityName1, ''), TRIM(IFNULL(be.PersNameFirst, '') || ' ' || IFNULL(be.PersNameLast, ''))) AS P_NAME,
                be.EntityName2 AS P_NAME2, be.AddressCity || ', ' || be.AddressStateOrProvince AS Location, CAST(be.TaxId AS TEXT) AS FEDERALID,
                e.TaxId, e.FirstName, e.LastName, e.CompanyName, e.Address1, e.Address2, e.City, e.State, e.Zip, e.FileType, e.ValidationError
            FROM ExcelErrors e JOIN Filer f ON f.Id = e.FilerId JOIN BusinessEntity be ON be.Id = f.FilerEntityId;"
    End Function

End Class
