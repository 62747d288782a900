' RecipientVm: a recipient (Recipient row on a BusinessEntity row) of a payer.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class RecipientVm
        Inherits BaseBusinessEntityVm

        ''' <summary>
        ''' Recipient.Id is the first column named Id, so row("Id") reads the recipient and not the
        ''' entity. BeId carries the entity id separately. TaxIdText reads the tax id as text
        ''' whether it is stored as a number or as encrypted text.
        ''' </summary>
        Friend Const SelectRecipients As String = "SELECT Recipient.Id, Recipient.FilerId, BusinessEntity.Id AS BeId, CAST(BusinessEntity.TaxId AS TEXT) AS TaxIdText, BusinessEntity.* FROM Recipient INNER JOIN BusinessEntity ON Recipient.RecipientEntityId = BusinessEntity.Id"

        Public Sub New()
        End Sub

        Public Sub New(currentMdiHostVm As MdiHostVm, parentFilerVm As FilerVm, recipientId As Integer)
            Me.ParentFilerVm = parentFilerVm
            ' An id of 0, or an id with no row, leaves Id at 0, so a later Update inserts a new
            ' Recipient row.
            If recipientId = 0 Then Return
            Dim rows = Query(SelectRecipients & " WHERE Recipient.Id = @Id;", New SQLiteParameter("@Id", recipientId))
            If rows.Rows.Count = 0 Then Return
            Id = recipientId
            ReadEntity(rows.Rows(0))
        End Sub

        Friend Sub New(parentFilerVm As FilerVm, row As DataRow)
            Me.ParentFilerVm = parentFilerVm
            ' The row must come from a SelectRecipients query, so that "Id" is the recipient id.
            Id = CInt(row("Id"))
            ReadEntity(row)
        End Sub

        Public ReadOnly Property AllName As String
            Get
                ' In VB, Nothing compares equal to "", so empty and Nothing parts are both
                ' dropped. For example "Ann", "", "Lee", Nothing gives "Ann Lee".
                Return String.Join(" ", {PersonNameFirst, PersonNameMiddle, PersonNameLast, PersonNameSuffix}.Where(Function(s) s <> String.Empty))
            End Get
        End Property

        Public ReadOnly Property AvailableCompanyName As String
            Get
                Return EntityName2
            End Get
        End Property

        ''' <summary>Recipients of other entities with this tax id (given as typed or as stored, encrypted).</summary>
        Public Function GetRecipientByTaxId(taxId As String, businessId As Integer) As DataTable
            ' Matches the tax id as typed or in its encrypted form, so rows stored either way are
            ' found. The entity businessId is excluded, and the newest recipient comes first.
            Return Query(SelectRecipients & " WHERE BusinessEntity.TaxId IN (@TaxId, @Encrypted) AND BusinessEntity.Id <> @BusinessId ORDER BY Recipient.Id DESC;",
                         New SQLiteParameter("@TaxId", taxId), New SQLiteParameter("@Encrypted", DataEncryption.Encrypt(taxId)),
                         New SQLiteParameter("@BusinessId", businessId))
        End Function

        Public Property ParentCompany As String

        Public Property ParentFilerVm As FilerVm

        Public ReadOnly Property TaxIdAndEntityName As String
            Get
                Return $"{TaxId} {AllName}"
            End Get
        End Property

        Public Overrides Function Update() As Object
            ' SaveEntity runs first because the insert below links the recipient through
            ' BusinessEntityId.
            SaveEntity()
            If Id = 0 Then
                ' The Recipient row is inserted only while Id is 0. last_insert_rowid() runs in
                ' the same batch on the same connection, so it returns the new row's id.
                Id = CInt(Query("INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@FilerId, @EntityId); SELECT last_insert_rowid();",
                                New SQLiteParameter("@FilerId", ParentFilerVm.Id), New SQLiteParameter("@EntityId", BusinessEntityId)).Rows(0)(0))
            End If
            ' An empty dictionary means no validation errors.
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>Deletes the recipient with its tax forms and its entity row.</summary>
        Public Overrides Sub Delete()
            ' Every IrsFormData table except the listed ones gets a DELETE by RecipientId.
            Dim formTables = Query("SELECT name FROM sqlite_master WHERE type = 'table' AND name LIKE 'IrsFormData%' AND name NOT IN ('IrsFormData1094B', 'IrsFormData1094C', 'IrsFormData1096', 'IrsFormDataW3', 'IrsFormDataW3C');")
            Dim sql = String.Concat(formTables.Rows.Cast(Of DataRow)().Select(Function(r) $"DELETE FROM {r("name")} WHERE RecipientId = @Id;"))
            ' The form rows, the recipient and its entity go in one Execute call, and the forms
            ' come first.
            Execute(sql & "DELETE FROM Recipient WHERE Id = @Id; DELETE FROM BusinessEntity WHERE Id = @EntityId;",
                    New SQLiteParameter("@Id", Id), New SQLiteParameter("@EntityId", BusinessEntityId))
            MarkDeleted()
        End Sub
    End Class
End Namespace
