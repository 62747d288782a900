' ExcelImportW2CVm: the W2C import: its row interface, form VM, validator and table.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class ExcelImportW2CVm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRowW2C), GetType(IrsFormW2CVm), GetType(ValidatorW2C), "IrsFormDataW2C")
        End Sub

        ''' <summary>The reported and correct amounts go to the form's Values; the year corrected is the one the import asks for.</summary>
        Protected Overrides Sub Fill(vm As Object, row As DataRow, boxes As IEnumerable(Of String))
            For Each box In boxes
                vm.Values(box) = row(box)
            Next
            vm.YearCorrected = CorrectedYear
        End Sub
    End Class
End Namespace
