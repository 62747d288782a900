' FilerVm: a payer (Filer row on a BusinessEntity row) and its recipients.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SQLite
Imports System.Linq
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class FilerVm
        Inherits BaseBusinessEntityVm

        ''' <summary>
        ''' Callers append their own WHERE clause and closing semicolon. The row shape this query
        ''' yields is what ReadEntity and the DataRow constructor read.
        ''' </summary>
        Friend Const SelectFilers As String = "SELECT Filer.Id, BusinessEntity.Id AS BeId, CAST(BusinessEntity.TaxId AS TEXT) AS TaxIdText, BusinessEntity.* FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id"

        Public Sub New()
        End Sub

        Public Sub New(currentMdiHostVm As MdiHostVm, filerId As Integer, Optional arg3 As String = Nothing)
            ' A filerId of 0 means a payer not yet saved, so nothing is loaded.
            If filerId <> 0 Then GetTaxPayerData(filerId)
        End Sub

        Friend Sub New(row As DataRow)
            Id = CInt(row("Id"))
            ReadEntity(row)
        End Sub

        Public ReadOnly Property AddressLines1And2 As String
            Get
                Return $"{AddressLine1}, {AddressLine2}"
            End Get
        End Property

        ''' <summary>
        ''' Completes the typed prefix with the first matching item and selects the untyped
        ''' remainder, so the next keystroke replaces it. Typing "Can" with an item "Canada" sets
        ''' SelectionStart 3 and SelectionLength 3. Navigation and editing keys return early, so
        ''' Backspace or Delete is not undone by completing again.
        ''' </summary>
        Public Sub AutoCompleteCombo_KeyUp(country As ComboBox, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Back, Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Delete, Keys.Home, Keys.End, Keys.Tab, Keys.Enter
                    Return
            End Select
            Dim typed = country.Text
            Dim index = country.FindString(typed)
            If index < 0 Then Return
            country.SelectedIndex = index
            country.SelectionStart = typed.Length
            country.SelectionLength = country.Text.Length - typed.Length
        End Sub

        Public Sub AutoCompleteCombo_Leave(country As ComboBox)
            ' An exact match wins over a prefix match. With neither, index is -1 and the selection
            ' is cleared.
            Dim index = country.FindStringExact(country.Text)
            If index < 0 Then index = country.FindString(country.Text)
            country.SelectedIndex = index
        End Sub

        Public ReadOnly Property CityProvincePostal As Object
            Get
                Return $"{City}, {StateOrProvince}, {PostalCode}, {CountryCode}"
            End Get
        End Property

        Public ReadOnly Property CountOfRecipients As String
            Get
                ' Reports "0" rather than failing when Recipients is Nothing.
                Return If(Recipients Is Nothing, 0, Recipients.Count).ToString()
            End Get
        End Property

        ''' <summary>
        ''' State codes with FilerID 0 belong to no saved payer yet. This method discards them,
        ''' while SaveTempStateCode hands them to a payer id, so Update must run first to give a new
        ''' payer its Id.
        ''' </summary>
        Public Sub DeleteTempStateCode()
            Execute("DELETE FROM StateCode WHERE FilerID = 0;")
        End Sub

        Public ReadOnly Property FullPayerName As String
            Get
                Return $"{EntityName1} {EntityName2}".Trim()
            End Get
        End Property

        ''' <summary>Reloads this payer and its recipients; Nothing when the payer no longer exists.</summary>
        Public Function GetData(currentFilerId As Integer) As FilerVm
            ' Checks that the payer still exists before loading, so a deleted payer yields Nothing
            ' rather than this object's old values.
            If Query(SelectFilers & " WHERE Filer.Id = @Id;", New SQLiteParameter("@Id", currentFilerId)).Rows.Count = 0 Then Return Nothing
            GetPayerRecipientData(currentFilerId)
            Return Me
        End Function

        Public Sub GetPayerRecipientData(currFilerId As Integer)
            GetTaxPayerData(currFilerId)
            Dim rows = Query(RecipientVm.SelectRecipients & " WHERE Recipient.FilerId = @FilerId ORDER BY BusinessEntity.PersNameLast, BusinessEntity.PersNameFirst;",
                             New SQLiteParameter("@FilerId", currFilerId))
            ' Recipients come sorted by last name, then first name. The list is replaced rather
            ' than refilled, so anything still bound to the old BindingList keeps showing the old
            ' recipients.
            Recipients = New BindingList(Of RecipientVm)(rows.Rows.Cast(Of DataRow)().Select(Function(r) New RecipientVm(Me, r)).ToList())
        End Sub

        Public Sub GetTaxPayerData(selectedFilerId As Integer)
            Dim rows = Query(SelectFilers & " WHERE Filer.Id = @Id;", New SQLiteParameter("@Id", selectedFilerId))
            ' A missing row leaves Id and the entity fields as they were.
            If rows.Rows.Count = 0 Then Return
            Id = selectedFilerId
            ReadEntity(rows.Rows(0))
        End Sub

        Public ReadOnly Property LocationAndName As Object
            Get
                Return $"{OfficeLocationCode} - {EntityName1}"
            End Get
        End Property

        Public Property Recipients As BindingList(Of RecipientVm) = New BindingList(Of RecipientVm)

        Public Sub SaveTempStateCode(tempID As Integer)
            Execute("UPDATE StateCode SET FilerID = @FilerId WHERE FilerID = 0;", New SQLiteParameter("@FilerId", tempID))
        End Sub

        Public Overrides Function Update() As Object
            ' SaveEntity runs first so BusinessEntityId is set before a new Filer row points at
            ' it. The insert and last_insert_rowid share one command, so the new id is read back
            ' directly.
            SaveEntity()
            If Id = 0 Then
                Id = CInt(Query("INSERT INTO Filer (FilerEntityId) VALUES (@EntityId); SELECT last_insert_rowid();",
                                New SQLiteParameter("@EntityId", BusinessEntityId)).Rows(0)(0))
            End If
            MasterPayersVm.Reload()
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>Deletes the payer with its tax forms, recipients (and their entities) and state ids.</summary>
        Public Overrides Sub Delete()
            ' One parameter array serves every statement below, and their order matters. Forms go
            ' first. Recipient entities are deleted while the Recipient rows still exist, because
            ' their subquery finds them through Recipient.
            Dim p = {New SQLiteParameter("@FilerId", Id), New SQLiteParameter("@IsDelete", "0"), New SQLiteParameter("@EntityId", BusinessEntityId)}
            Execute(QueryBuilder.DeleteAllFormsByFiler, p)
            Execute(QueryBuilder.UpdateRecipientEntity, p)
            Execute("DELETE FROM BusinessEntity WHERE Id IN (SELECT RecipientEntityId FROM Recipient WHERE FilerId = @FilerId);", p)
            Execute(QueryBuilder.DeleteRecipientsOfFiler, p)
            Execute("DELETE FROM StateCode WHERE FilerID = @FilerId; DELETE FROM Filer WHERE Id = @FilerId; DELETE FROM BusinessEntity WHERE Id = @EntityId;", p)
            MarkDeleted()
            MasterPayersVm.Reload()
        End Sub
    End Class
End Namespace
