' ExcelImport1099IntVm: the 1099Int import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099IntVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099Int), GetType(IrsForm1099IntVm), GetType(Validator1099Int), "IrsFormData1099Int")
        End Sub
    End Class
End Namespace
