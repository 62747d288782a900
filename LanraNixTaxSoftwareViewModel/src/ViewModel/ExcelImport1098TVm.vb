' ExcelImport1098TVm: the 1098T import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1098TVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1098T), GetType(IrsForm1098Tvm), GetType(Validator1098T), "IrsFormData1098T")
        End Sub
    End Class
End Namespace
