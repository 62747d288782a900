' ExcelImport1098EVm: the 1098E import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1098EVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1098E), GetType(IrsForm1098Evm), GetType(Validator1098E), "IrsFormData1098E")
        End Sub
    End Class
End Namespace
