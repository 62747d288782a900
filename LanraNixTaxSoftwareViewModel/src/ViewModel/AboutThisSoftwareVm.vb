' AboutThisSoftwareVm: texts of the About window and the stored product key with its e-file site.
Imports System
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' All texts are fixed except SoftwareName and the product key, which are read on each access;
    ''' the key comes from the database.
    ''' </summary>
    Public Class AboutThisSoftwareVm
        Private ReadOnly _softwareVersion As ApplicationPermissionEnum

        Public Sub New(softwareVersion As ApplicationPermissionEnum)
            _softwareVersion = softwareVersion
        End Sub

        Public ReadOnly Property About As Object
            Get
                Return "About "
            End Get
        End Property

        Public ReadOnly Property AcaTitle As String
            Get
                Return "ACA Software by LanraNix"
            End Get
        End Property

        ''' <summary>"productKey|partnerSite" of the first Preparer row; "|" when there is none.</summary>
        Public Function GetSoftwareProductKey() As String
            ' Needs Base.DataConnString set first. ORDER BY Id LIMIT 1 picks the Preparer row with
            ' the lowest Id, and the query runs on every call.
            Dim preparer = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT ProductKey, PartnerWebsite FROM Preparer ORDER BY Id LIMIT 1;").Tables(0)
            If preparer.Rows.Count = 0 Then Return "|"
            ' A NULL column becomes empty text through ToString, so a key with no site gives
            ' "key|". Callers split on "|" to get the two parts.
            Return preparer.Rows(0)("ProductKey").ToString() & "|" & preparer.Rows(0)("PartnerWebsite").ToString()
        End Function

        Public ReadOnly Property KeyTestEntry As String
            Get
                Return "Enter new Product Key."
            End Get
        End Property

        Public ReadOnly Property KeyUpdate As String
            Get
                Return "New Product Key"
            End Get
        End Property

        Public ReadOnly Property SoftwareName As String
            Get
                Return BaseVm.SoftwareTitle()
            End Get
        End Property
    End Class
End Namespace
