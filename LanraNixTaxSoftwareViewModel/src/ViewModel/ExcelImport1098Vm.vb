' ExcelImport1098Vm: the 1098 import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1098Vm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1098), GetType(IrsForm1098Vm), GetType(Validator1098), "IrsFormData1098")
        End Sub
    End Class
End Namespace
