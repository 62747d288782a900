' DataListVm: the payers and the two recipient lists of DataList: recipients without a finished form of the chosen
' type (top) and the finished forms, ready for filing (bottom).
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class DataListVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Private ReadOnly _formType As IrsFormType

        Public Sub New(currentMdiHostVm As MdiHostVm, formType As IrsFormType)
            _currentMdiHostVm = currentMdiHostVm
            _formType = formType
        End Sub

        ''' <summary>
        ''' The column list stops before FROM: callers append their own extra column and then
        ''' RecipientsOfFiler, which begins with " FROM ". The TIN is cast to text so Bind can
        ''' decrypt it as a string.
        ''' </summary>
        Private Const GridColumns As String = "SELECT r.Id AS Id, CAST(be.TaxId AS TEXT) AS RecipientTIN, be.PersNameFirst AS RecipientFirstName, be.PersNameLast AS RecipientLastName, be.EntityName2 AS RecipientCompanyName"
        Private Const RecipientsOfFiler As String = " FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId WHERE r.FilerId = @FilerId AND (@Text = '' OR be.PersNameFirst LIKE @Like OR be.PersNameLast LIKE @Like OR be.EntityName1 LIKE @Like OR be.EntityName2 LIKE @Like)"
        ''' <summary>
        ''' A top-grid column index maps to the sort column at that position, so index 5 sorts by
        ''' RecipId.
        ''' </summary>
        Private Shared ReadOnly TopColumns As String() = {"Id", "RecipientTIN", "RecipientFirstName", "RecipientLastName", "RecipientCompanyName", "RecipId"}
        ''' <summary>
        ''' Only these names are accepted as a bottom-grid sort column; any other name falls back to
        ''' the default order.
        ''' </summary>
        Private Shared ReadOnly BottomColumns As String() = {"Id", "RecipientTIN", "RecipientFirstName", "RecipientLastName", "RecipientCompanyName", "ClientId"}

        ''' <summary>The table of the per-recipient forms the chosen form lists (a transmittal lists the forms it sums up).</summary>
        Private ReadOnly Property Table As String
            Get
                ' A transmittal shares its forms' table, so W3 reads IrsFormDataW2 just as W2
                ' does.
                Select Case _formType
                    Case IrsFormType.W2, IrsFormType.W3 : Return "IrsFormDataW2"
                    Case IrsFormType.W2C, IrsFormType.W3C : Return "IrsFormDataW2C"
                    Case IrsFormType.F1094B, IrsFormType.F1095B : Return "IrsFormData1095B"
                    Case IrsFormType.F1094C, IrsFormType.F1095C : Return "IrsFormData1095C"
                    Case IrsFormType.W2G : Return "IrsFormDataW2G"
                    Case IrsFormType.F1098 : Return "IrsFormData1098"
                    Case IrsFormType.F1098E : Return "IrsFormData1098E"
                    Case IrsFormType.F1098T : Return "IrsFormData1098T"
                    Case IrsFormType.F1099A : Return "IrsFormData1099A"
                    Case IrsFormType.F1099B : Return "IrsFormData1099b"
                    Case IrsFormType.F1099C : Return "IrsFormData1099C"
                    Case IrsFormType.F1099Div : Return "IrsFormData1099Div"
                    Case IrsFormType.F1099G : Return "IrsFormData1099G"
                    Case IrsFormType.F1099Int : Return "IrsFormData1099Int"
                    Case IrsFormType.F1099Misc : Return "IrsFormData1099Misc"
                    Case IrsFormType.F1099Nec : Return "IrsFormData1099Nec"
                    Case IrsFormType.F1099Patr : Return "IrsFormData1099Patr"
                    Case IrsFormType.F1099R : Return "IrsFormData1099R"
                    Case IrsFormType.F1099S : Return "IrsFormData1099S"
                    Case IrsFormType.F5498 : Return "IrsFormData5498"
                End Select
                ' Any form type not listed throws, and because NotFilled and Filled build their
                ' SQL from Table, they throw before querying.
                Throw New InvalidOperationException($"No recipient list for {_formType}.")
            End Get
        End Property

        Public ReadOnly Property Filers As List(Of FilerVm)
            Get
                ' The filers are queried again on every read, ordered by entity name, with Id
                ' deciding ties between equal names.
                Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, FilerVm.SelectFilers & " ORDER BY BusinessEntity.EntityName1, Filer.Id;").Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) New FilerVm(r)).ToList()
            End Get
        End Property

        ''' <summary>
        ''' Builds the query, binds the filer and name filter, decrypts the TINs and makes the table
        ''' the grid's data source.
        ''' </summary>
        Private Shared Sub Bind(sql As String, grid As DataGridView, filerId As Integer, hasText As String, sortColumn As String, ParamArray more As SQLiteParameter())
            ' The sort column goes into the SQL as text, not as a parameter; the callers only pass
            ' a name taken from TopColumns or BottomColumns, or Nothing for the default name
            ' order.
            Dim order = If(String.IsNullOrEmpty(sortColumn), "RecipientLastName, RecipientFirstName, RecipientCompanyName", sortColumn)
            ' A Nothing search text becomes empty so the @Text = '' test turns the filter off;
            ' @Like is then "%%". With "smi", @Like is "%smi%" and matches any name containing it.
            Dim parameters As New List(Of SQLiteParameter) From {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@Text", If(hasText, String.Empty)), New SQLiteParameter("@Like", "%" & hasText & "%")}
            ' Extra parameters such as @Method or @State are added after the three common ones.
            parameters.AddRange(more)
            Dim dt = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, $"{sql} ORDER BY {order};", parameters.ToArray()).Tables(0)
            ' TINs are decrypted in place before binding, so the grid shows them in clear.
            For Each row As DataRow In dt.Rows
                row("RecipientTIN") = DataEncryption.Decrypt(row("RecipientTIN").ToString())
            Next
            grid.DataSource = dt
        End Sub

        Private Sub NotFilled(filerId As Integer, grid As DataGridView, hasText As String, topColIndex As Integer)
            ' Top list: the filer's recipients with no finished row in the form table, so a
            ' recipient with only unfinished forms still appears. An index outside 0 to 5, such as
            ' -1, sorts by the default name order.
            Bind($"{GridColumns}, r.Id AS RecipId{RecipientsOfFiler} AND NOT EXISTS (SELECT 1 FROM {Table} t WHERE t.RecipientId = r.Id AND t.IsFinished = 1)",
                 grid, filerId, hasText, If(topColIndex >= 0 AndAlso topColIndex < TopColumns.Length, TopColumns(topColIndex), Nothing))
        End Sub

        ''' <summary>Finished forms; filing method 0 lists those on paper, 1 those e-filed, 2 all.</summary>
        Private Sub Filled(filerId As Integer, grid As DataGridView, hasText As String, getFillingMethod As Integer, colName As String)
            ' The replace joins the form table before WHERE and keeps finished rows. @Method 2
            ' passes all; otherwise whether IsCalviTro is nonzero (null counts as 0) must equal
            ' whether @Method is 1. So 1 keeps nonzero rows, 0 keeps zero or null ones, and any
            ' other value, such as 3, acts like 0. There is one row per finished form, so a
            ' recipient with two appears twice.
            Bind($"{GridColumns}, CAST(t.Id AS TEXT) AS ClientId{RecipientsOfFiler.Replace(" WHERE ", $" JOIN {Table} t ON t.RecipientId = r.Id WHERE t.IsFinished = 1 AND (@Method = 2 OR (IFNULL(t.IsCalviTro, 0) <> 0) = (@Method = 1)) AND ")}",
                 grid, filerId, hasText, If(Array.IndexOf(BottomColumns, colName) >= 0, colName, Nothing), New SQLiteParameter("@Method", getFillingMethod))
        End Sub

        ''' <summary>The W-3's ready list for one state: the payer's finished W-2s with that state on either state line.</summary>
        Public Sub CollectFilledW2RecipientsChange(id As Integer, recipFormsReadyForFiling As DataGridView, statecode As String)
            ' This always joins IrsFormDataW2, whatever form type the instance was made for. It
            ' has no name filter and uses the default order, and it keeps a W-2 whose first or
            ' second state code equals @State.
            Bind($"{GridColumns}, CAST(t.Id AS TEXT) AS ClientId{RecipientsOfFiler.Replace(" WHERE ", " JOIN IrsFormDataW2 t ON t.RecipientId = r.Id WHERE t.IsFinished = 1 AND @State IN (t.StateCode1, t.StateCode2) AND ")}",
                 recipFormsReadyForFiling, id, String.Empty, Nothing, New SQLiteParameter("@State", statecode))
        End Sub

        Public Sub PopulateFilledRecipients(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, getFillingMethod As Integer, colName As String)
            ' No search text, so every finished form of the filer that passes the filing-method
            ' test is listed.
            Filled(selectedFilerId, recipFormsReadyForFiling, String.Empty, getFillingMethod, colName)
        End Sub

        Public Sub PopulateFilledRecipientsChange(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, hasText As String, colName As String)
            ' Method 2 lists finished forms whichever way they are filed, narrowed only by the
            ' search text.
            Filled(selectedFilerId, recipFormsReadyForFiling, hasText, 2, colName)
        End Sub

        Public Sub PopulateFilledW2CRecipientsChange(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, hasText As String, colName As String)
            ' Also method 2; the table still comes from the instance's form type, not fixed to
            ' W-2C.
            Filled(selectedFilerId, recipFormsReadyForFiling, hasText, 2, colName)
        End Sub

        Public Sub PopulateNotFillRecipients(selectedFilerId As Integer, recipFormsNotReadyForFiling As DataGridView, topColIndex As Integer)
            ' No search text, so every recipient of the filer without a finished form is listed.
            NotFilled(selectedFilerId, recipFormsNotReadyForFiling, String.Empty, topColIndex)
        End Sub

        Public Sub PopulateNotFillRecipientsChange(selectedFilerId As Integer, recipFormsNotReadyForFiling As DataGridView, hasText As String, topColIndex As Integer)
            NotFilled(selectedFilerId, recipFormsNotReadyForFiling, hasText, topColIndex)
        End Sub

        Public Sub PopulateW2CFilledRecipients(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, getFillingMethod As Integer, colName As String)
            Filled(selectedFilerId, recipFormsReadyForFiling, String.Empty, getFillingMethod, colName)
        End Sub

        Public Sub SetRecordCount(recipFormsNotReadyForFiling As DataGridView, lCount As Label, recipFormsReadyForFiling As DataGridView, readyCount As Label)
            ' The counts read the grids as they stand, so this is meant to run after both lists
            ' have been bound.
            lCount.Text = recipFormsNotReadyForFiling.Rows.Count.ToString()
            readyCount.Text = recipFormsReadyForFiling.Rows.Count.ToString()
        End Sub
    End Class
End Namespace
