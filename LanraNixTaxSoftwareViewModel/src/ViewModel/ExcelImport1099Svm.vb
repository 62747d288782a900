' ExcelImport1099Svm: the 1099S import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099Svm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099S), GetType(IrsForm1099Svm), GetType(Validator1099S), "IrsFormData1099S")
        End Sub
    End Class
End Namespace
