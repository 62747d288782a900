' Handles the per-person rows 17 through 34 of this form. Each row has a clickable name box,
' first, middle and last name labels, a TIN box, a DOB box, twelve month checkboxes and an
' AllMonths checkbox. Every handler takes the row number from the clicked control's name and
' rebuilds the sibling control names from it, finding them with Controls.Find across all nested
' containers, so the designer names must keep that exact pattern. Clicking a name opens a modal
' CoveredIndividual dialog prefilled from the row, or from the current recipient when row 17 is
' empty, and its Save, Delete or Cancel result enables, clears or leaves the row. The month
' handlers keep AllMonths and the individual months mutually exclusive, and the TIN key handler
' records the last key code in the shared _changeCode field.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel


Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Prefills the dialog in four passes (first name, middle name, last name, then TIN and DOB),
    ''' shows it, and then applies its result to the row. Later passes overwrite SSN and DOB values
    ''' set by earlier ones, so the TIN and DOB blocks near the end decide what the dialog finally
    ''' shows.
    ''' </summary>
    Private Sub Covered_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtL17_Name.Click, txtL18_Name.Click, txtL19_Name.Click, txtL20_Name.Click, txtL21_Name.Click, txtL22_Name.Click, txtL23_Name.Click, txtL24_Name.Click, txtL25_Name.Click, txtL26_Name.Click, txtL27_Name.Click, txtL28_Name.Click, txtL29_Name.Click, txtL30_Name.Click, txtL31_Name.Click, txtL32_Name.Click, txtL33_Name.Click, txtL34_Name.Click
        ' sender is typed Object, so Name is resolved by late binding at runtime. Characters 5 and
        ' 6 of "txtL17_Name" are "17". Parsing and re-formatting yields the bare row number that
        ' is used to build every sibling control name.
        Dim strNum = Integer.Parse(Mid(sender.Name, 5, 2)).ToString

        ' The dialog receives the row number plus six as a string, so row 17 passes "23" and row
        ' 34 passes "40".
        Dim childF As CoveredIndividual = New CoveredIndividual(_currMdiHostVm, (Integer.Parse(Mid(sender.Name, 5, 2)) + 6).ToString, "1095-B")
        childF.txtSSN.Text = String.Empty
        childF.txtDOB.Text = String.Empty
        Dim lblName = New Label
        ' Controls.Find searches all child containers and returns the first match. If a row's
        ' label is renamed or missing this gives Nothing, and the later .Text access throws.
        lblName = CType(Controls.Find("lblL" & strNum & "_FirstName", True).FirstOrDefault(), Label)
        ' Only an empty row 17 is seeded from the recipient. The plain And evaluates both sides,
        ' so the label must exist even for other rows.
        If strNum = "17" And lblName.Text = "" Then
            childF.txtFirstName.Text = Vm.CurrRecipientVm.PersonNameFirst
            ' "MM/DD/YYYY" is the placeholder text the DOB boxes show when empty. A real recipient
            ' DOB is offered with a blank SSN. Otherwise the recipient tax id is offered with no
            ' DOB.
            If txtRecipientDob.Text.Trim() <> "MM/DD/YYYY" Then
                childF.txtSSN.Text = String.Empty
                childF.txtDOB.Text = txtRecipientDob.Text.Trim()
            Else
                childF.txtSSN.Text = Vm.currrecipientvm.taxid
                childF.txtDOB.Text = String.Empty
            End If

        Else
            ' Any other row, or a row 17 that already has a name, reopens with whatever the row
            ' currently shows.
            childF.txtFirstName.Text = lblName.Text
            childF.txtSSN.Text = String.Empty
            childF.txtDOB.Text = String.Empty
        End If
        Dim lblMi = New Label
        lblMi = CType(Controls.Find("lblL" & strNum & "_MI", True).FirstOrDefault(), Label)
        If strNum = "17" And lblMi.Text = "" Then
            childF.txtMiName.Text = Vm.CurrRecipientVm.PersonNameMiddle
        Else
            childF.txtMiName.Text = lblMi.Text
        End If

        Dim lblLName = New Label
        lblLName = CType(Controls.Find("lblL" & strNum & "_LastName", True).FirstOrDefault(), Label)
        If strNum = "17" And lblLName.Text = "" Then
            childF.txtLastName.Text = Vm.CurrRecipientVm.PersonNameLast
        Else
            childF.txtLastName.Text = lblLName.Text
        End If

        Dim txtTinBox As TextBox = New TextBox
        txtTinBox = CType(Controls.Find("txtL" & strNum & "_TIN", True).FirstOrDefault(), TextBox)
        ' An empty row 17 TIN is filled with the recipient tax id only while the dialog's first
        ' and last names still equal the recipient's names from the view model. Otherwise the
        ' dialog gets the box's own text, which is empty here.
        If (strNum = "17") And (txtTinBox.Text = "") Then
            If childF.txtFirstName.Text = Vm.CurrRecipientVm.PersonNameFirst AndAlso childF.txtLastName.Text = Vm.CurrRecipientVm.PersonNameLast Then

                ' A tax id containing "0000" anywhere is not offered, for example "123000045" is
                ' skipped and the SSN field stays empty.
                If Vm.currrecipientvm.taxid.Contains("0000") = False Then
                    childF.txtSSN.Text = Vm.currrecipientvm.taxid
                Else
                    childF.txtSSN.Text = String.Empty
                End If

            Else
                childF.txtSSN.Text = txtTinBox.Text
            End If

        Else
            childF.txtSSN.Text = txtTinBox.Text
        End If
        Dim txtDobBox As TextBox = New TextBox
        txtDobBox = CType(Controls.Find("DtpL" & strNum & "_Dob", True).FirstOrDefault(), TextBox)
        ' This replaces the DOB chosen in the name pass. An empty row 17 box takes the recipient
        ' DOB text even when it is the placeholder.
        If strNum = "17" And txtDobBox.Text = "" Then
            childF.txtDOB.Text = txtRecipientDob.Text.Trim()
        Else
            ' A cleared row holds "MM/DD/YYYY" here, so the dialog can receive the placeholder
            ' text as its DOB.
            childF.txtDOB.Text = txtDobBox.Text
        End If

        childF.StartPosition = FormStartPosition.CenterParent
        ' ShowDialog blocks until the dialog closes. NotCancel is read only after it returns, and
        ' any value other than "Cancel", "Save" or "Delete" leaves the row unchanged.
        childF.ShowDialog()

        ' NotCancel is reset so the dialog object does not keep the "Cancel" value.
        If childF.NotCancel = "Cancel" Then
            childF.NotCancel = String.Empty
            Exit Sub
        End If
        ' Save unlocks the row. The TIN and DOB boxes become editable, and all thirteen checkboxes
        ' for this row are enabled so coverage months can be entered.
        If (childF.NotCancel = "Save") Then
            Dim txtBox As TextBox = New TextBox
            ' This takes the same two characters as strNum without the Integer.Parse round trip.
            ' Both give "17" for "txtL17_Name".
            Dim strNumDelete = Mid(sender.name, 5, 2)
            Dim txtTin As TextBox = CType(Controls.Find("txtL" & strNumDelete & "_TIN", True).FirstOrDefault(), TextBox)
            txtTin.Enabled = True
            txtTin.ReadOnly = False
            Dim txtDob As TextBox = New TextBox
            txtDob = CType(Controls.Find("DtpL" & strNumDelete & "_Dob", True).FirstOrDefault(), TextBox)
            txtDob.Enabled = True
            txtDob.ReadOnly = False

            Dim chkBoxMon As New Object
            Dim chkBox As CheckBox = New CheckBox
            ' Month checkbox names mix short and full forms ("Jan", "April", "June", "July",
            ' "Sep"). Each lookup must match the designer name exactly, or TryCast yields Nothing
            ' and setting Enabled throws.
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Jan", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True 'enable the controls
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Feb", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "April", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Aug", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Dec", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "July", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "June", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Mar", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "May", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Nov", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Oct", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "Sep", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True
            chkBox = TryCast(Controls.Find("chkIs" & strNumDelete & "AllMonths", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = True

            ' The labels are the row's stored name parts. They feed both the next prefill and the
            ' display text built below.
            lblName.Text = childF.txtFirstName.Text.Trim()
            lblMi.Text = childF.txtMiName.Text.Trim()
            lblLName.Text = childF.txtLastName.Text.Trim()
            ' The three parts are joined with single spaces and only the ends are trimmed, so
            ' "Ann", "" and "Lee" display as "Ann  Lee" with two inner spaces.
            sender.text = (lblName.Text & " " & lblMi.Text & " " & lblLName.Text).Trim
            Dim ssn As New Object
            Dim ssnBox1 As TextBox = New TextBox
            Dim dobBox As New Object
            Dim dobBox1 As TextBox = New TextBox
            ssnBox1 = TryCast(Controls.Find("txtL" & strNumDelete & "_TIN", True).FirstOrDefault(), TextBox)
            dobBox1 = TryCast(Controls.Find("DtpL" & strNumDelete & "_Dob", True).FirstOrDefault(), TextBox)
            ' For row 17 the dialog's own SSN and DOB entries are not used. The row copies the
            ' recipient's values only when the saved names equal the recipient name text boxes on
            ' this form, and is cleared otherwise.
            If strNum = "17" Then
                If lblName.Text.Trim() = txtRecipientNameFirst.Text.Trim() AndAlso lblLName.Text.Trim = txtRecipientNameLast.Text.Trim Then
                    ' The "0000" test reads the view model's tax id but copies the text from
                    ' txtTaxpayerNo. When the test fails the TIN box keeps its previous text.
                    If Vm.currrecipientvm.taxid.Contains("0000") = False Then
                        ssnBox1.Text = txtTaxpayerNo.Text.Trim
                    End If
                    dobBox1.Text = txtRecipientDob.Text.Trim
                Else
                    ssnBox1.Text = ""
                    dobBox1.Text = ""
                End If
            Else
                ' Rows 18 to 34 take the trimmed SSN and DOB exactly as entered in the dialog.
                ssnBox1.Text = childF.txtSSN.Text.Trim()
                dobBox1.Text = childF.txtDOB.Text.Trim()
            End If

            ' A real date switches the box from the gray placeholder color to black. A value still
            ' containing "YYYY" keeps its current color.
            If Not dobBox1.Text.Contains("YYYY") Then
                dobBox1.ForeColor = System.Drawing.Color.Black
            End If
        ElseIf childF.NotCancel = "Delete" Then
            ' Delete empties the row. The TIN and DOB boxes are cleared and made read-only but
            ' stay enabled, and every checkbox is unchecked and disabled so no months remain
            ' recorded for this row.
            Dim txtBox1 As TextBox = New TextBox
            Dim splitData() = Split(sender.name, ",")
            Dim strNumBox = Mid(sender.name, 5, 2)
            Dim txtBox As TextBox = CType(Controls.Find("txtL" & strNumBox & "_TIN", True).FirstOrDefault(), TextBox)
            txtBox.ReadOnly = True
            txtBox.Text = String.Empty
            Dim txtDob As TextBox = New TextBox
            txtDob = CType(Controls.Find("DtpL" & strNumBox & "_Dob", True).FirstOrDefault(), TextBox)
            txtDob.ReadOnly = True
            txtDob.Text = String.Empty

            Dim chkBoxMon As New Object
            Dim chkBox As CheckBox = New CheckBox
            ' Each checkbox is both disabled and unchecked, so a deleted row keeps no coverage
            ' months. A later Save only re-enables the checkboxes and does not restore their
            ' checks.
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Jan", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False 'disable the controls
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Feb", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "April", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Aug", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Dec", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "July", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "June", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Mar", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "May", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Nov", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Oct", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "Sep", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            chkBox = TryCast(Controls.Find("chkIs" & strNumBox & "AllMonths", True).FirstOrDefault(), CheckBox)
            chkBox.Enabled = False
            chkBox.Checked = False
            ' The labels and name text are rewritten from whatever name fields the dialog holds
            ' after Delete, using the same joining as Save.
            lblName.Text = childF.txtFirstName.Text.Trim
            lblMi.Text = childF.txtMiName.Text.Trim()
            lblLName.Text = childF.txtLastName.Text.Trim
            sender.text = (lblName.Text & " " & lblMi.Text & " " & lblLName.Text).Trim()
            Dim dobMon As New Object
            Dim txtBoxDob As TextBox = New TextBox
            txtBoxDob = TryCast(Controls.Find("DtpL" & strNumBox & "_Dob", True).FirstOrDefault(), TextBox)
            ' This restores the gray "MM/DD/YYYY" placeholder that the prefill and Save steps
            ' recognize as "no date".
            txtBoxDob.Text = "MM/DD/YYYY"
            txtBoxDob.ForeColor = System.Drawing.Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever any row's AllMonths box is clicked, whether the click checks or unchecks it,
    ''' and always clears all twelve month boxes of that row.
    ''' </summary>
    Private Sub chkIs17AllMonths_Click(sender As Object, e As EventArgs) Handles chkIs17AllMonths.Click, chkIs18AllMonths.Click, chkIs19AllMonths.Click, chkIs20AllMonths.Click, chkIs21AllMonths.Click, chkIs22AllMonths.Click, chkIs23AllMonths.Click, chkIs24AllMonths.Click, chkIs25AllMonths.Click, chkIs26AllMonths.Click, chkIs27AllMonths.Click, chkIs28AllMonths.Click, chkIs29AllMonths.Click, chkIs30AllMonths.Click, chkIs31AllMonths.Click, chkIs32AllMonths.Click, chkIs33AllMonths.Click, chkIs34AllMonths.Click
        Dim chkBoxMon As New Object
        Dim splitData() = Split(sender.name, ",")
        Dim chkBox As CheckBox = New CheckBox
        ' Characters 6 and 7 of "chkIs17AllMonths" are "17". The row number is two digits for
        ' every row from 17 to 34, so a fixed width of 2 works.
        Dim num = Mid(sender.name, 6, 2)
        chkBox = TryCast(Controls.Find("chkIs" & num & "Jan", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False 'uncheck all the months when user clicks AllMonths checkbox
        chkBox = TryCast(Controls.Find("chkIs" & num & "Feb", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "Mar", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "April", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "May", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "June", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "July", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "Aug", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "Sep", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "Oct", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "Nov", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
        chkBox = TryCast(Controls.Find("chkIs" & num & "Dec", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False
    End Sub
    ''' <summary>
    ''' This is the counterpart of the AllMonths handler. Clicking any single month box of a row,
    ''' checked or not, unchecks that row's AllMonths box, so the two choices never stay selected
    ''' together.
    ''' </summary>
    Private Sub chkIs17Jan_Click(sender As Object, e As EventArgs) Handles chkIs17Jan.Click, chkIs17Feb.Click, chkIs17Mar.Click, chkIs17April.Click, chkIs17May.Click, chkIs17June.Click, chkIs17July.Click, chkIs17Aug.Click, chkIs17Sep.Click, chkIs17Oct.Click, chkIs17Nov.Click, chkIs17Dec.Click, chkIs18Jan.Click, chkIs18Feb.Click, chkIs18Mar.Click, chkIs18April.Click, chkIs18May.Click, chkIs18June.Click, chkIs18July.Click, chkIs18Aug.Click, chkIs18Sep.Click, chkIs18Oct.Click, chkIs18Nov.Click, chkIs18Dec.Click, chkIs19Jan.Click, chkIs19Feb.Click, chkIs19Mar.Click, chkIs19April.Click, chkIs19May.Click, chkIs19June.Click, chkIs19July.Click, chkIs19Aug.Click, chkIs19Sep.Click, chkIs19Oct.Click, chkIs19Nov.Click, chkIs19Dec.Click, chkIs20Jan.Click, chkIs20Feb.Click, chkIs20Mar.Click, chkIs20April.Click, chkIs20May.Click, chkIs20June.Click, chkIs20July.Click, chkIs20Aug.Click, chkIs20Sep.Click, chkIs20Oct.Click, chkIs20Nov.Click, chkIs20Dec.Click, chkIs21Jan.Click, chkIs21Feb.Click, chkIs21Mar.Click, chkIs21April.Click, chkIs21May.Click, chkIs21June.Click, chkIs21July.Click, chkIs21Aug.Click, chkIs21Sep.Click, chkIs21Oct.Click, chkIs21Nov.Click, chkIs21Dec.Click, chkIs22Jan.Click, chkIs22Feb.Click, chkIs22Mar.Click, chkIs22April.Click, chkIs22May.Click, chkIs22June.Click, chkIs22July.Click, chkIs22Aug.Click, chkIs22Sep.Click, chkIs22Oct.Click, chkIs22Nov.Click, chkIs22Dec.Click, chkIs23Jan.Click, chkIs23Feb.Click, chkIs23Mar.Click, chkIs23April.Click, chkIs23May.Click, chkIs23June.Click, chkIs23July.Click, chkIs23Aug.Click, chkIs23Sep.Click, chkIs23Oct.Click, chkIs23Nov.Click, chkIs23Dec.Click, chkIs24Jan.Click, chkIs24Feb.Click, chkIs24Mar.Click, chkIs24April.Click, chkIs24May.Click, chkIs24June.Click, chkIs24July.Click, chkIs24Aug.Click, chkIs24Sep.Click, chkIs24Oct.Click, chkIs24Nov.Click, chkIs24Dec.Click, chkIs25Jan.Click, chkIs25Feb.Click, chkIs25Mar.Click, chkIs25April.Click, chkIs25May.Click, chkIs25June.Click, chkIs25July.Click, chkIs25Aug.Click, chkIs25Sep.Click, chkIs25Oct.Click, chkIs25Nov.Click, chkIs25Dec.Click, chkIs26Jan.Click, chkIs26Feb.Click, chkIs26Mar.Click, chkIs26April.Click, chkIs26May.Click, chkIs26June.Click, chkIs26July.Click, chkIs26Aug.Click, chkIs26Sep.Click, chkIs26Oct.Click, chkIs26Nov.Click, chkIs26Dec.Click, chkIs27Jan.Click, chkIs27Feb.Click, chkIs27Mar.Click, chkIs27April.Click, chkIs27May.Click, chkIs27June.Click, chkIs27July.Click, chkIs27Aug.Click, chkIs27Sep.Click, chkIs27Oct.Click, chkIs27Nov.Click, chkIs27Dec.Click, chkIs28Jan.Click, chkIs28Feb.Click, chkIs28Mar.Click, chkIs28April.Click, chkIs28May.Click, chkIs28June.Click, chkIs28July.Click, chkIs28Aug.Click, chkIs28Sep.Click, chkIs28Oct.Click, chkIs28Nov.Click, chkIs28Dec.Click, chkIs29Jan.Click, chkIs29Feb.Click, chkIs29Mar.Click, chkIs29April.Click, chkIs29May.Click, chkIs29June.Click, chkIs29July.Click, chkIs29Aug.Click, chkIs29Sep.Click, chkIs29Oct.Click, chkIs29Nov.Click, chkIs29Dec.Click, chkIs30Jan.Click, chkIs30Feb.Click, chkIs30Mar.Click, chkIs30April.Click, chkIs30May.Click, chkIs30June.Click, chkIs30July.Click, chkIs30Aug.Click, chkIs30Sep.Click, chkIs30Oct.Click, chkIs30Nov.Click, chkIs30Dec.Click, chkIs31Jan.Click, chkIs31Feb.Click, chkIs31Mar.Click, chkIs31April.Click, chkIs31May.Click, chkIs31June.Click, chkIs31July.Click, chkIs31Aug.Click, chkIs31Sep.Click, chkIs31Oct.Click, chkIs31Nov.Click, chkIs31Dec.Click, chkIs32Jan.Click, chkIs32Feb.Click, chkIs32Mar.Click, chkIs32April.Click, chkIs32May.Click, chkIs32June.Click, chkIs32July.Click, chkIs32Aug.Click, chkIs32Sep.Click, chkIs32Oct.Click, chkIs32Nov.Click, chkIs32Dec.Click, chkIs33Jan.Click, chkIs33Feb.Click, chkIs33Mar.Click, chkIs33April.Click, chkIs33May.Click, chkIs33June.Click, chkIs33July.Click, chkIs33Aug.Click, chkIs33Sep.Click, chkIs33Oct.Click, chkIs33Nov.Click, chkIs33Dec.Click, chkIs34Jan.Click, chkIs34Feb.Click, chkIs34Mar.Click, chkIs34April.Click, chkIs34May.Click, chkIs34June.Click, chkIs34July.Click, chkIs34Aug.Click, chkIs34Sep.Click, chkIs34Oct.Click, chkIs34Nov.Click, chkIs34Dec.Click
        Dim chkBoxMon As New Object
        Dim splitData() = Split(sender.name, ",")
        Dim chkBox As CheckBox = New CheckBox
        ' Characters 6 and 7 of "chkIs17Jan" give "17". The month suffix after the digits is
        ' ignored.
        Dim num = Mid(sender.name, 6, 2)
        chkBox = TryCast(Controls.Find("chkIs" & num & "AllMonths", True).FirstOrDefault(), CheckBox)
        chkBox.Checked = False 'if user select any month then uncheck the all months checkbox

    End Sub

    ''' <summary>
    ''' Shared by the TIN boxes of rows 17 through 34.
    ''' </summary>
    Private Sub txtPhone_KeyDown(ByVal sender As Object,
ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtL33_TIN.KeyDown, txtL32_TIN.KeyDown, txtL31_TIN.KeyDown, txtL30_TIN.KeyDown, txtL29_TIN.KeyDown, txtL28_TIN.KeyDown, txtL27_TIN.KeyDown, txtL26_TIN.KeyDown, txtL25_TIN.KeyDown, txtL24_TIN.KeyDown, txtL23_TIN.KeyDown, txtL22_TIN.KeyDown, txtL21_TIN.KeyDown, txtL20_TIN.KeyDown, txtL19_TIN.KeyDown, txtL18_TIN.KeyDown, txtL17_TIN.KeyDown, txtL34_TIN.KeyDown
        ' Each key press overwrites _changeCode, so only the most recent key from whichever TIN
        ' box fired last is kept.
        _changeCode = e.KeyCode
    End Sub
End Class
