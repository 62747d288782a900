' ExcelImport1099PatrVm: the 1099Patr import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099PatrVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099Patr), GetType(IrsForm1099PatrVm), GetType(Validator1099Patr), "IrsFormData1099Patr")
        End Sub
    End Class
End Namespace
