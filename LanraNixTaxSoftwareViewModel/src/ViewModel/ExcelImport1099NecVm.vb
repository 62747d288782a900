' ExcelImport1099NecVm: the 1099Nec import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099NecVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099Nec), GetType(IrsForm1099NecVm), GetType(Validator1099Nec), "IrsFormData1099Nec")
        End Sub
    End Class
End Namespace
