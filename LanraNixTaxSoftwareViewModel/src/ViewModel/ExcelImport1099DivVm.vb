' ExcelImport1099DivVm: the 1099Div import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099DivVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099Div), GetType(IrsForm1099DivVm), GetType(Validator1099Div), "IrsFormData1099Div")
        End Sub
    End Class
End Namespace
