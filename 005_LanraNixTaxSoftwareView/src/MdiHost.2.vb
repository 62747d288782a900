Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel

Partial Class MdiHost
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Data members"


    Public CurrMdiHostVm As New MdiHostVm
    ''' <summary>
    ''' 86400000 milliseconds is one day: 24 × 60 × 60 × 1000.
    ''' </summary>
    Private ReadOnly _interval As Object = 86400000

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        ' Under Mono a message box shown over a dialog stays among the dialog's OwnedForms after both close; a later
        ' collection that finalizes the two lays the dialog out again with fonts already finalized and ends the program.
        ' So every window shown with an owner (found while it is open) lets go of its owner when it closes.
        AddHandler Application.Idle, AddressOf LetOwnerGoOnClose
    End Sub

    Private Shared Sub LetOwnerGoOnClose(sender As Object, e As EventArgs)
        For Each owned As Form In Application.OpenForms
            If owned.Owner IsNot Nothing Then
                RemoveHandler owned.FormClosed, AddressOf LetOwnerGo
                AddHandler owned.FormClosed, AddressOf LetOwnerGo
            End If
        Next
    End Sub

    Private Shared Sub LetOwnerGo(sender As Object, e As FormClosedEventArgs)
        CType(sender, Form).Owner = Nothing
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

#Region "Private methods"

    <STAThread()>
    Public Shared Sub Main()
        Base.DataConnString = My.Settings.TaxSoftware_2023.Replace(".\", Application.StartupPath & "\")
        ' Run blocks until this form closes, so the application ends when the main window does.
        Application.Run(My.Forms.MdiHost)
    End Sub

#End Region

End Class
