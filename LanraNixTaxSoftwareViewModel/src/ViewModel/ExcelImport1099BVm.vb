' ExcelImport1099BVm: the 1099B import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099BVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099B), GetType(IrsForm1099BVm), GetType(Validator1099B), "IrsFormData1099b")
        End Sub
    End Class
End Namespace
