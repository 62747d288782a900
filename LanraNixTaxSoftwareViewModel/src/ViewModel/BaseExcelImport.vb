' BaseExcelImport: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class BaseExcelImport
        Protected ReadOnly CurrentFilerVm As FilerVm

        Protected Sub New(currentFilerVm As FilerVm)
            Me.CurrentFilerVm = currentFilerVm
        End Sub

        Public Sub CleanUpTempFolder()
            Throw New NotImplementedException()
        End Sub

        Public Property CorrectedYear As String

        Public Sub DeleteData()
            Throw New NotImplementedException()
        End Sub

        Public Sub DeleteExcelErrorData(dtExcel As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public Function GetExcelData(selectedFilePath As String, recordNum As Integer, dtExcel As DataTable) As String
            Throw New NotImplementedException()
        End Function

        Public Sub GetImportErrorData(dtError As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public Shared Function IllegalStateW2(stateGetValue As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Sub Modify(dtExcel As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrepareData()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property RecipientList As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub SaveToErrorExcel(dtExcel As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property SelectPayer As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property String1 As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property String2 As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringChecking As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringData As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringError As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringFileImported As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringIsImported As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringRecord As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringSaving As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringSavingData As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StringValidate As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub UpdateTaxForm(dtExcel As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public Sub ValidateExcelData(dtExcel As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property YearName As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
