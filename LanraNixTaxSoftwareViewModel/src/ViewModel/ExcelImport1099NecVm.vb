' ExcelImport1099NecVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099NecVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm)
        End Sub
    End Class
End Namespace
