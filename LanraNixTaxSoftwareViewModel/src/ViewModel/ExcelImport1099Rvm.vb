' ExcelImport1099Rvm: the 1099R import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099Rvm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099R), GetType(IrsForm1099Rvm), GetType(Validator1099R), "IrsFormData1099R")
        End Sub
    End Class
End Namespace
