' Fills and drives an on-screen tutorial form that shows step-by-step instructions on two tab
' controls. TabACAguide is used when the software title contains "ACA", and tabTutorial is used
' otherwise. On load, the DisplayStep and DisplayAca routines write each instruction into its
' RichTextBox and bold the menu and button names, then the active tab control is moved to the left
' edge and enabled while the other is shifted aside and disabled. Next walks the active tab
' control forward, and Close saves the "do not show" choice through the tutorial view model before
' closing. The view model is created in the constructor, so every handler can rely on Vm.
Imports LanraNix.TaxSoftware.ViewModel


Partial Friend Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Boxes named msgN_M hold the Mth instruction line of step N and are given their text and bold
    ''' phrases by DisplayStepN at load.
    ''' </summary>
    Public WithEvents msg1_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msg1_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msg1_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msg1_4 As System.Windows.Forms.RichTextBox
    Public WithEvents msg2_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msg2_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msg2_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_1 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_2 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_3 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_4 As System.Windows.Forms.RichTextBox
    Public WithEvents msg3_5 As System.Windows.Forms.RichTextBox
    Public WithEvents tabTutorial As System.Windows.Forms.TabControl
    Public WithEvents chkDoNotShow As System.Windows.Forms.CheckBox
    Public WithEvents Label108 As Label
    Public WithEvents Label109 As Label
    Public WithEvents Label110 As Label
    Public WithEvents Label111 As Label
    Public WithEvents Label112 As Label
    Public WithEvents Label113 As Label
    Public WithEvents Label114 As Label
    Public WithEvents tabPageACA4 As TabPage
    Public WithEvents Panel5 As Panel
    Public WithEvents msgACA4_1 As RichTextBox
    Public WithEvents msgACA4_2 As RichTextBox
    Public WithEvents msgACA4_4 As RichTextBox
    Public WithEvents msgACA4_5 As RichTextBox
    Public WithEvents msgACA4_6 As RichTextBox
    Public WithEvents msgACA4_7 As RichTextBox
    Public WithEvents msgACA4_3 As RichTextBox
    Public WithEvents lbSupportACAstep4 As Label
    Public WithEvents Label116 As Label
    Public WithEvents Label117 As Label
    Public WithEvents Label118 As Label
    Public WithEvents Label119 As Label
    Public WithEvents Label120 As Label
    Public WithEvents Label121 As Label
    Public WithEvents Label122 As Label
    Public WithEvents Label123 As Label
    Public WithEvents Label124 As Label
    Public WithEvents Label125 As Label
    Public WithEvents Label126 As Label
    Public WithEvents Label127 As Label
    Public WithEvents msgACA4_Note As RichTextBox

    ''' <summary>
    ''' Host view model handed in by the constructor; this partial only stores it.
    ''' </summary>
    Private Property CurrMdiHostVm As MdiHostVm
        Get
            Return _CurrMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _CurrMdiHostVm = value
        End Set
    End Property
    ''' <summary>
    ''' Tutorial view model that supplies the header text, the register site and the saved
    ''' show-tutorial setting, and persists the new setting on close.
    ''' </summary>
    Private Property Vm As TutorialOnScreenVm
        Get
            Return _Vm
        End Get
        Set(value As TutorialOnScreenVm)
            _Vm = value
        End Set
    End Property

#Region "Constructor"
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm,
                   Optional currentFiler As FilerVm = Nothing)
        MyBase.New()
        ' Vm is assigned before InitializeComponent, so it already exists when any designer-wired
        ' event can fire.
        _Vm = New TutorialOnScreenVm
        Me.InitializeComponent()
        Me._CurrMdiHostVm = currentMdiHostVm
    End Sub
#End Region

    ''' <summary>
    ''' Gives the checkbox a bold red look while "do not show" is checked and restores regular black
    ''' when it is cleared, matching the style CheckShowTutorial applies at load.
    ''' </summary>
    Private Sub chkDoNotShow_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkDoNotShow.CheckStateChanged
        If chkDoNotShow.CheckState = CheckState.Checked Then
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkDoNotShow.ForeColor = Color.Red
        Else
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Regular)
            chkDoNotShow.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The saved value is the inverse of the checkbox: unchecked (keep showing) sends "1", checked
    ''' (do not show) sends "0".
    ''' </summary>
    Private Sub cmdClose_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdClose.Click
        Try
            Dim tmpVal As String
            If chkDoNotShow.CheckState = CheckState.Unchecked Then
                tmpVal = "1"
            Else
                tmpVal = "0"
            End If
            Vm.UpdateDisplayTutorial(tmpVal)
        Catch ex As Exception
            ' A failed update is only reported; the Close below still runs, so the form closes
            ' either way.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "OnScreen Tutorial")
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' Index 4 is treated as the last page of whichever tab control the title selects, and the
    ''' index is never pushed past it.
    ''' </summary>
    Private Sub cmdNext_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdNext.Click
        If BaseVm.SoftwareTitle.Contains("ACA") Then
            If Not (TabACAguide.SelectedIndex = 4) Then
                TabACAguide.SelectedIndex = TabACAguide.SelectedIndex + 1
                ' For example, pressing Next on page 3 moves to page 4 and hides Next, so the user
                ' cannot step beyond the last page.
                If TabACAguide.SelectedIndex = 4 Then cmdNext.Visible = False Else cmdNext.Visible = True
            End If
        Else
            If Not (tabTutorial.SelectedIndex = 4) Then
                tabTutorial.SelectedIndex = tabTutorial.SelectedIndex + 1
                If tabTutorial.SelectedIndex = 4 Then cmdNext.Visible = False Else cmdNext.Visible = True
            End If
        End If
    End Sub

    Private Sub frmTutorial_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' The form opens as a child of the MDI host (its opener sets MdiParent before Show) and fills its client area.
        Me.Dock = DockStyle.Fill

        ' All pages of both tab controls are filled, even though only one set will be enabled
        ' after the layout step below.
        DisplayStep1()
        DisplayStep2()
        DisplayStep3()
        DisplayStep4()
        tabTutorial.SelectedIndex = 0

        DisplayAca1()
        DisplayAca2()
        DisplayAca3()
        DisplayAca4()
        TabACAguide.SelectedIndex = 0

        Me.Text = BaseVm.SoftwareTitle + Vm.TutorialHeader
        ' Both tab controls stay on the form: the active one sits at Left 0 and is enabled, and
        ' the other is moved to Left 350 and disabled.
        If BaseVm.SoftwareTitle.Contains("ACA") Then
            TabACAguide.Left = 0
            TabACAguide.Enabled = True
            tabTutorial.Left = 350
            tabTutorial.Enabled = False
        Else
            tabTutorial.Left = 0
            tabTutorial.Enabled = True
            TabACAguide.Left = 350
            TabACAguide.Enabled = False
        End If

        ' Runs after the layout so the checkbox reflects the stored setting when the form is first
        ' shown.
        CheckShowTutorial()
    End Sub

    Private Sub Label21_Click(eventSender As Object, eventArgs As EventArgs) Handles Label21.Click
        Call WebApiCall.OpenSite(Vm.RegisterSite)
    End Sub

    Private Sub lblSupportLink_Click(eventSender As Object, eventArgs As EventArgs) Handles lblSupportLink.Click
        SupportWebSite()
    End Sub


    ''' <summary>
    ''' A true CheckTutorial maps to an unchecked box. The Checked branch applies the bold red style
    ''' itself because CheckStateChanged fires only when the state actually changes, so a box that
    ''' is already checked would otherwise keep the regular style.
    ''' </summary>
    Private Sub CheckShowTutorial()
        If Vm.CheckTutorial = True Then
            chkDoNotShow.CheckState = CheckState.Unchecked
        Else
            chkDoNotShow.CheckState = CheckState.Checked
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkDoNotShow.ForeColor = Color.Red
        End If
    End Sub

    Private Sub DisplayStep1()
        Dim msg As String = "Select Payers & Recipients from the menu bar, then select Manage Payers & Recipients from the drop-down list."
        Dim msg2 As String = "Click Add New Payer."
        Dim msg3 As String = "Enter your payer/company information then click Save to save your payer information or Save & Add Another to enter a new Payer/Company."
        Dim msg4 As String = "Once you have created all your payers select which company for which you need to create "
        msg4 &= "recipients from the Payer/Company list."

        With msg1_1
            .Text = msg
            ' InStr is 1-based and SelectionStart is 0-based, hence the -1. In "Select Payers &
            ' Recipients…", InStr returns 8, so 7 characters are skipped and 19 are bolded. Each
            ' searched phrase must occur in the text: a miss makes InStr return 0, and the
            ' resulting start of -1 is rejected by the RichTextBox.
            .SelectionStart = InStr(.Text, "Payers & Recipients") - 1
            .SelectionLength = Len("Payers & Recipients")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            ' InStr returns the first match, so the earlier search bolds the menu-bar phrase, and
            ' this one bolds the second phrase that begins with "Manage".
            .SelectionStart = InStr(.Text, "Manage Payers & Recipients") - 1
            .SelectionLength = Len("Manage Payers & Recipients")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        With msg1_2
            .Text = msg2
            .SelectionStart = InStr(.Text, "Add New Payer") - 1
            .SelectionLength = Len("Add New Payer")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        With msg1_3
            .Text = msg3
            ' The search is case-sensitive, so "Save" matches the capitalised button name and
            ' skips the lowercase "save" that follows it.
            .SelectionStart = InStr(.Text, "Save") - 1
            .SelectionLength = Len("Save")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            ' This range starts at the second capitalised "Save" and bolds the whole "Save & Add
            ' Another" button name.
            .SelectionStart = InStr(.Text, "Save & Add Another") - 1
            .SelectionLength = Len("Save & Add Another")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        With msg1_4
            .Text = msg4
            ' The trailing space is part of the search string and is bolded too; it matches the
            ' "Payer/Company " before "list".
            .SelectionStart = InStr(.Text, "Payer/Company ") - 1
            .SelectionLength = Len("Payer/Company ")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionStart = 0
            .SelectionLength = 0
        End With
    End Sub


    Private Sub DisplayStep2()
        Dim msg As String = "To enter recipients manually, select a payer then click Add Recipients Manually."
        Dim msg2 As String = "Enter your recipient information and click Save to save your recipient information or "
        msg2 &= "Save & Add Another to create another recipient for this payer."
        Dim msg3 As String = "Once you're finished adding all recipients, click Start Filing."


        '  Step 2 Recipients
        With msg2_1
            .Text = msg
            ' Each bold phrase has to match the message wording exactly, so any change to a
            ' message string needs the same change to its search strings.
            .SelectionStart = InStr(.Text, "Add Recipients Manually") - 1
            .SelectionLength = Len("Add Recipients Manually")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        With msg2_2
            .Text = msg2
            ' As in step 1, "Save" finds the first capitalised occurrence, and the next search
            ' bolds the full "Save & Add Another" name later in the same text.
            .SelectionStart = InStr(.Text, "Save") - 1
            .SelectionLength = Len("Save")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionStart = InStr(.Text, "Save & Add Another") - 1
            .SelectionLength = Len("Save & Add Another")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        With msg2_3
            .Text = msg3
            ' Bolds the name of the button that starts filing.
            .SelectionStart = InStr(.Text, "Start Filing") - 1
            .SelectionLength = Len("Start Filing")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With
    End Sub


    Private Sub DisplayStep3()
        Dim msg As String = "Select Tax Forms from the menu bar, then select the form you are filing."
        Dim msg1 As String = "Below the heading Recipients/Payees (forms not ready to file), click on the name of the recipient/payee for which "
        msg1 &= "you are creating a form. The recipient's information will auto-populate in the form."
        Dim msg2 As String = "Select a Payer/Company from the drop-down menu to auto-populate the payer's information onto the form."
        Dim msg3 As String = "Enter data into form and click Save."
        Dim msg4 As String = "Highlight a name of recipient/payee in Recipients/payees (forms ready to file) list and click New to create a new form for the same recipient or X to close the window."

        ' Box order does not follow variable order in this routine: msg3_2 gets msg2 (the payer
        ' drop-down line) and msg3_3 gets msg1 (the recipient-list line).
        With msg3_1
            .Text = msg
            .SelectionStart = InStr(.Text, "Tax Forms") - 1
            .SelectionLength = Len("Tax Forms")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        With msg3_2
            .Text = msg2
            .SelectionStart = InStr(.Text, "Payer/Company") - 1
            .SelectionLength = Len("Payer/Company")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With


        With msg3_3
            .Text = msg1
            ' The bold phrase includes the parenthesised "(forms not ready to file)" so the full
            ' list heading stands out.
            .SelectionStart = InStr(.Text, "Recipients/Payees (forms not ready to file)") - 1
            .SelectionLength = Len("Recipients/Payees (forms not ready to file)")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With
        With msg3_4
            .Text = msg3
            .SelectionStart = InStr(.Text, "Save") - 1
            .SelectionLength = Len("Save")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With
        With msg3_5
            .Text = msg4
            ' Lowercase "payees" here matches the wording of msg4, which differs from the
            ' capitalised heading searched for in msg3_3.
            .SelectionStart = InStr(.Text, "Recipients/payees (forms ready to file)") - 1
            .SelectionLength = Len("Recipients/payees (forms ready to file)")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            ' Three separate ranges are bolded one after another; each assignment to SelectionFont
            ' affects only the current selection, so the earlier bold text keeps its font.
            .SelectionStart = InStr(.Text, "New") - 1
            .SelectionLength = Len("New")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            ' The search finds the first capital X in the text, which is the close-button
            ' reference near the end of the sentence.
            .SelectionStart = InStr(.Text, "X") - 1
            .SelectionLength = Len("X")
            .SelectionFont = New Font(.Font, FontStyle.Bold)

            '  Null selection after Font Applied 
            .SelectionStart = 0
            .SelectionLength = 0
        End With
    End Sub
End Class
