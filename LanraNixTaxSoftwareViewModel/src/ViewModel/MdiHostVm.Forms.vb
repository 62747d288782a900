' MdiHostVm: the payers the tax-form menu (mnuIrsForm_Click) and DataList offer.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    Partial Public Class MdiHostVm
        Public ReadOnly Property Filers As New List(Of Object)

        ''' <summary>Reloads Filers from the database and returns how many payers there are.</summary>
        Public Function GetFilers() As Integer
            Filers.Clear()
            Filers.AddRange(LoadFilers())
            Return Filers.Count
        End Function

        Friend Shared Function LoadFilers() As List(Of FilerVm)
            Dim dt = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT f.Id AS FilerId, CAST(be.TaxId AS TEXT) AS TaxId, be.* FROM Filer f JOIN BusinessEntity be ON be.Id = f.FilerEntityId ORDER BY be.EntityName1, f.Id;").Tables(0)
            Return dt.Rows.Cast(Of DataRow)().Select(Function(r) New FilerVm() With {
                .Id = CInt(r("FilerId")), .BusinessEntityId = CInt(r("Id")), .EntityName1 = r("EntityName1").ToString(), .EntityName2 = r("EntityName2").ToString(),
                .TaxId = DataEncryption.Decrypt(r("TaxId").ToString()), .IsTaxIdSsn = Not IsDBNull(r("IsTaxIdSsn")) AndAlso CBool(r("IsTaxIdSsn")),
                .AddressLine1 = r("AddressStreetLine1").ToString(), .AddressLine2 = r("AddressStreetLine2").ToString(), .City = r("AddressCity").ToString(),
                .StateOrProvince = r("AddressStateOrProvince").ToString(), .PostalCode = r("AddressPostalCode").ToString(), .CountryCode = r("AddressCountryCode").ToString(),
                .Phone = New PhoneNumberVm() With {.Number = r("Phone").ToString()}, .Fax = r("Fax").ToString(), .Email = r("EMail").ToString(),
                .ContactPerson = r("CompContactName").ToString(), .ContactEmail = r("CompContactEmail").ToString(), .KindOfPayer = r("CompKindOfPayer").ToString(),
                .KindOfEmployer = r("CompKindOfEmployer").ToString(), .OfficeLocationCode = r("CompOfficeCode").ToString()}).ToList()
        End Function

        ''' <summary>Wide enough for the longest item of the list, never narrower than the box.</summary>
        Public Function DropDownWidth(payer As ComboBox) As Integer
            Dim widest = payer.Items.Cast(Of Object)().Select(Function(i) TextRenderer.MeasureText(payer.GetItemText(i), payer.Font).Width).DefaultIfEmpty(0).Max()
            Return Math.Max(payer.Width, widest + SystemInformation.VerticalScrollBarWidth)
        End Function
    End Class
End Namespace
