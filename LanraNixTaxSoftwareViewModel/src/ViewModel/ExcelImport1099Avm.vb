' ExcelImport1099Avm: the 1099A import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099Avm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099A), GetType(IrsForm1099Avm), GetType(Validator1099A), "IrsFormData1099A")
        End Sub
    End Class
End Namespace
