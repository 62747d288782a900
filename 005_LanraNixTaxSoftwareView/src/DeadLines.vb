' Shows a deadlines grid and resizes the form to suit the running software. On load, it builds a
' DeadLinesVm from the host view model passed to the constructor. It then picks a layout code from
' the software name, has that view model fill the grid using the code, and lays out the due-date
' and note boxes for the same code.
Imports LanraNix.TaxSoftware.ViewModel

Public Class DeadLines
    Inherits Form

    Private Property CurrMdiHostVm As MdiHostVm = New MdiHostVm()
    Public Property SoftwareTitle As String = String.Empty
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm)
        InitializeComponent()
        CurrMdiHostVm = currentMdiHostVm
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub DeadLines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim deadLineVm = New DeadLinesVm(CurrMdiHostVm)
        ' The checks run in order, so a name containing both "LaserLink" and "Tax" gets "1", and
        ' any other name falls back to "13".
        If deadLineVm.SoftwareName.ToString.Contains("LaserLink") Then
            SoftwareTitle = "1"
        ElseIf deadLineVm.SoftwareName.ToString.Contains("Tax") Then
            SoftwareTitle = "12"
        Else
            SoftwareTitle = "13"
        End If
        ' Clears any earlier binding before the view model binds the grid.
        dgvDeadLines.DataSource = Nothing
        deadLineVm.DisplayDeadLines(SoftwareTitle, dgvDeadLines)
        DisplayNotes(SoftwareTitle)
    End Sub
    ''' <summary>
    ''' Each code sets fixed sizes and places the due-date group 10 pixels below the grid and the
    ''' note group 6 pixels below that, so for "1" a grid height of 340 puts them at 350 and 406;
    ''' any other code keeps the designer layout.
    ''' </summary>
    Private Sub DisplayNotes(ByVal softwareversion As String)
        If softwareversion = 1 Then
            Me.Size = New Size(545, 565)
            dgvDeadLines.Size = New Size(515, 340)
            gbDueDate.Size = New Size(505, 50)
            gbDueDate.Location = New Point(5, dgvDeadLines.Height + 10)
            lblDueDate.Size = New Size(460, 55)
            gbNote.Location = New Point(5, gbDueDate.Top + gbDueDate.Height + 6)
            gbNote.Size = New Size(505, 85)
            lbTFP2.Width = 500
            lbIRA.Width = 500
            lbIRA.Visible = True
            cmdClose.Location = New Point(215, 492)
        ElseIf softwareversion = 12 Then
            Me.Size = New Size(545, 520)
            dgvDeadLines.Size = New Size(515, 330)
            gbDueDate.Size = New Size(505, 50)
            gbDueDate.Location = New Point(5, dgvDeadLines.Height + 10)
            lblDueDate.Size = New Size(460, 55)
            gbNote.Location = New Point(5, gbDueDate.Top + gbDueDate.Height + 6)
            gbNote.Size = New Size(505, 50)
            lbTFP2.Width = 500
            lbIRA.Visible = False
            cmdClose.Location = New Point(215, 445)
        ElseIf softwareversion = 13 Then
            Me.Size = New Size(545, 300)
            dgvDeadLines.Size = New Size(515, 150)
            gbDueDate.Size = New Size(505, 50)
            gbDueDate.Location = New Point(5, dgvDeadLines.Height + 10)
            lblDueDate.Size = New Size(460, 55)
            ' The shortest layout hides the note group entirely.
            gbNote.Visible = False
            cmdClose.Location = New Point(215, 220)
        End If
    End Sub

End Class
