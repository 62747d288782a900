' Shows a reminder before a 1094-C is printed and reports the user's choice through MsgResult,
' which the caller reads after the dialog closes. Print sets it True. Update sets it False,
' refreshes the host view model's data and filers, then brings up a DataList window for 1095-B
' forms, reusing an open one when there is one.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Friend Class Print1094Cmsg
    Inherits System.Windows.Forms.Form
    Public Property CurrMdiHostVm As MdiHostVm
    Public Property SelectedFiler As FilerVm
    Public Property SelectedIrsForm As IrsFormType

    ''' <summary>
    ''' Recipient id as text; it must be numeric when Update has to create a new DataList, since it
    ''' is passed through CInt.
    ''' </summary>
    Public RecipId As String
    Public MsgResult As Boolean

    Public Sub New(ByVal currentMdiHostVm As MdiHostVm, Optional ByVal currentFiler As FilerVm = Nothing)
        MyBase.New()
        CurrMdiHostVm = currentMdiHostVm
        'This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub frmACAmsg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        AuthoritativeContent()
    End Sub

    Private Sub AuthoritativeContent()
        ' The message is built by appending pieces, and the blank line separates the single-form
        ' case from the multi-form case.
        lblAuthoritative.Text = "You have selected to print a 1094-C.  Please make sure to mark this form "
        lblAuthoritative.Text += "as the ""Authoritative Transmittal"" on line 19 "
        lblAuthoritative.Text += "and complete lines 20 and 21 if this is the only 1094-C form "
        lblAuthoritative.Text += "you will be submitting for this employer." & vbNewLine & vbNewLine
        lblAuthoritative.Text += "If you are submitting more than one 1094-C form for "
        lblAuthoritative.Text += "this employer, make sure at least one and only one of "
        lblAuthoritative.Text += "the 1094-C's submitted is marked as the "
        lblAuthoritative.Text += """Authoritative Transmittal."""
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        MsgResult = False
        Me.Close()
        MdiHost.CloseForms()
        CurrMdiHostVm.GetData()
        CurrMdiHostVm.GetFilers()
        ' Picks the first MDI child whose runtime type is DataList, or Nothing if there is none.
        Dim f As DataList = DirectCast(MdiHost.MdiChildren.FirstOrDefault(Function(frm) frm.GetType() Is My.Forms.DataList.GetType()), DataList)
        If f IsNot Nothing Then
            ' A list already showing 1095-B is only focused, so the resize and Show below are
            ' skipped for it.
            If f.SelectedIrsForm = IrsFormType.Form1095B Then
                f.Focus()
                Return
            Else
                RemoveOwnedForm(f)
            End If
        End If
        If f Is Nothing Then
            f = New DataList(CurrMdiHostVm, IrsFormType.Form1095B, CInt(RecipId))
            f.MdiParent = MdiHost
            f.SelectedRecipName = RecipId
        End If
        System.Threading.Thread.Sleep(100)
        ' The fixed size of 1140 by 630 applies both to a reused list and to a newly created one.
        f.Width = 1140
        f.Height = 630
        f.Show()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' MsgResult stays readable after Close, so the caller can check it.
        MsgResult = True
        Me.Close()
    End Sub


End Class
