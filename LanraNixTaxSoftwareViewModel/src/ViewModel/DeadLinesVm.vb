' DeadLinesVm: the FilingDeadlines rows of the running edition ("1" LaserLink: every form; "12" TaxRight; "13" ACA).
Imports System
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class DeadLinesVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Sub DisplayDeadLines(softwareTitle As String, deadLines As DataGridView)
            ' When the title is "1" the @Version = '1' test is true for every row, so no row is
            ' filtered out; for any other title only rows whose SoftwareVersion equals it remain,
            ' in Id order.
            deadLines.DataSource = DbUtils.ExecuteSqLiteDataset(Base.DataConnString,
                "SELECT Id, FormType, RecipientCopy, PaperFiling, ElectronicFiling FROM FilingDeadlines WHERE @Version = '1' OR SoftwareVersion = @Version ORDER BY Id;",
                {New SQLiteParameter("@Version", softwareTitle)}).Tables(0)
        End Sub

        Public ReadOnly Property SoftwareName As Object
            Get
                ' Returns the host's TaxSoftware value unchanged.
                Return _currentMdiHostVm.TaxSoftware
            End Get
        End Property
    End Class
End Namespace
