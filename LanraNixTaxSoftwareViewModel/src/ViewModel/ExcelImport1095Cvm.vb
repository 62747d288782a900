' ExcelImport1095Cvm: the 1095C import: its row interface, form VM, validator and table.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class ExcelImport1095Cvm
        Inherits BaseExcelImport

        Public Sub New(currentFilerVm As FilerVm)
            MyBase.New(currentFilerVm, GetType(IExcelRow1095C), GetType(IrsForm1095CVm), Nothing, "IrsFormData1095C")
        End Sub

        ''' <summary>The all-12-months coverage code and employee contribution are the first of the form's monthly boxes.</summary>
        Protected Overrides Sub Fill(vm As Object, row As DataRow, boxes As IEnumerable(Of String))
            vm.StartMonth = row("StartMonth")
            vm.Coverage(0) = row("CoverageAllMonths")
            vm.Contribution(0) = row("ContributionAllMonths")
        End Sub
    End Class
End Namespace
