' ExcelImport1099MiscVm: the 1099Misc import: its row interface, form VM, validator and table.
Imports System

Namespace ViewModel
    Public Class ExcelImport1099MiscVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1099Misc), GetType(IrsForm1099MiscVm), GetType(Validator1099Misc), "IrsFormData1099Misc")
        End Sub
    End Class
End Namespace
