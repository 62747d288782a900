' ExcelImport1099GVm: the 1099G import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099GVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099G), GetType(IrsForm1099GVm), GetType(Validator1099G), "IrsFormData1099G")
        End Sub
    End Class
End Namespace
