' ExcelImportRecipient: the Recipients List import (recipients only; BaseExcelImport's default row).
Imports System

Namespace ViewModel
    Public Class ExcelImportRecipient
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm)
        End Sub
    End Class
End Namespace
