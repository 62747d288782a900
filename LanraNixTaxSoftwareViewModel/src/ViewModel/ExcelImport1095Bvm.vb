' ExcelImport1095Bvm: the 1095B import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1095Bvm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1095B), GetType(IrsForm1095BVm), GetType(Validator1095B), "IrsFormData1095B")
        End Sub
    End Class
End Namespace
