' A dialog collects a covered individual's first, middle and last name and suffix, and records how
' it was closed in the public NotCancel string as "Save", "Delete" or "Cancel". The Save and
' Delete buttons are enabled only while both the first and last names hold non-blank text. Delete
' asks for confirmation and clears every field before closing.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports LanraNix.TaxSoftware.ViewModel

Public Class CoveredIndividual

    Private ReadOnly _currMdiHostVm As MdiHostVm

    ''' <summary>
    ''' NotCancel stays Nothing until a button or the closing handler sets it, so closing from the
    ''' title bar with a first name filled in leaves it unset.
    ''' </summary>
    Public NotCancel As String

    Public Sub New(currentMdiHostVm As MdiHostVm, lineNum As String, formtype As String)

        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        Me.Text = "Form " & formtype
        lbLine.Text = "Line:  " & lineNum
    End Sub

    Private Sub txtFirstName_TextChanged(sender As Object, e As EventArgs) Handles txtFirstName.TextChanged, txtLastName.TextChanged

        ' Trimming means a name made only of spaces counts as empty, so that name keeps both
        ' buttons disabled.
        If Not String.IsNullOrEmpty(txtFirstName.Text.Trim()) AndAlso Not String.IsNullOrEmpty(txtLastName.Text.Trim()) Then
            Button3.Enabled = True
            Button1.Enabled = True
        Else
            Button3.Enabled = False
            Button1.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MsgBox("Are you sure you want to delete this covered individual information?", vbYesNo, "1095B") = vbYes Then
            NotCancel = "Delete"
            txtFirstName.Text = String.Empty
            txtMiName.Text = String.Empty
            txtLastName.Text = String.Empty
            txtSuffix.Text = String.Empty
            Me.Close()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        NotCancel = "Save"
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        NotCancel = "Cancel"
        Me.Close()

    End Sub

    Private Sub Downloading_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Delete clears the first name, so without this exception a confirmed delete would be
        ' turned into "Cancel". The test uses the untrimmed text, so a first name of spaces alone
        ' does not count as empty here.
        If String.IsNullOrEmpty(txtFirstName.Text) And Not NotCancel = "Delete" Then
            NotCancel = "Cancel"
        End If

    End Sub
    ''' <summary>
    ''' Enter in the first, middle or last name box saves only when both required names are filled.
    ''' The suffix box is not wired to this handler.
    ''' </summary>
    Private Sub txtLastName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtLastName.KeyDown, txtFirstName.KeyDown, txtMiName.KeyDown
        If txtLastName.Text.Trim() <> String.Empty AndAlso txtFirstName.Text.Trim() <> String.Empty Then
            If e.KeyCode = Keys.Enter Then
                Button3_Click(sender, e)
            End If
        End If

    End Sub

    Private Sub txtSuffix_TextChanged(sender As Object, e As EventArgs) Handles txtSuffix.TextChanged

    End Sub

    Private Sub CoveredIndividual_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
