' ExcelImport1099CVm: the 1099C import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099CVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099C), GetType(IrsForm1099CVm), GetType(Validator1099C), "IrsFormData1099C")
        End Sub
    End Class
End Namespace
