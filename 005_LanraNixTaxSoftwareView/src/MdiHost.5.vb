' Menu handlers for the MDI host window that open the child windows and dialogs for tax forms,
' instructions, the tutorial, spreadsheet import and payee errors. Most handlers first call
' CloseForms and then stop if any MDI child whose name contains "datalist" is still open, so only
' one data-list workflow runs at a time. The IRS form handler maps the clicked menu text to an
' IrsFormType, checks that form's availability flag on CurrMdiHostVm, and then opens a DataList
' child sized for that form. Filer data on CurrMdiHostVm must be loaded before a form or import
' window opens.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class MdiHost
    Inherits Form

    ''' <summary>
    ''' Shared click handler for every tax-form menu item; the item's Text decides which form opens.
    ''' The four sizes below are layout defaults that some form cases override, for example 1099-INT
    ''' widens the dialog from 1210 to 1250, the IRS tab from 877 to 910 and the tab control from
    ''' 885 to 920.
    ''' </summary>
    Private Sub mnuIrsForm_Click(sender As Object, e As EventArgs)

        Dim dlgWidth As Integer = 1210
        Dim dlgHeight As Integer = 700
        Dim MoveTab As Integer = 877
        Dim dtWidth As Integer = 885


        ' Closes open child windows before the form-type checks, so a cancelled request still
        ' leaves the host cleared.
        CloseForms()

        ' The menu item's Text is needed for the Select Case below and as the caption of the
        ' messages, so any other sender type aborts.
        Dim lnk = TryCast(sender, ToolStripMenuItem)
        If lnk Is Nothing Then
            MsgBox("Message for the programmer: issue found in mnuIrsForm_Click event handler", MsgBoxStyle.OkOnly)
            Return
        End If
        ' Filers are reloaded when none are cached or when a rollover is in progress; a count of 0
        ' from GetFilers means no payer exists, and the form cannot open.
        If (CurrMdiHostVm.Filers.Count = 0 _
            OrElse BaseVm.BRollover) Then
            If CurrMdiHostVm.GetFilers() = 0 Then
                MsgBox("You must create at least one payer before you can create a tax form.", MsgBoxStyle.Critical, lnk.Text)
                Return
            End If

        End If

        'update the tutorial screen
        Dim TutorialVm = New TutorialOnScreenVm()
        Dim TutCheck As Boolean = False
        ' When CheckTutorial returns True, the tutorial is opened as an MDI child and both of its
        ' tab controls are moved to the tab at index 3.
        TutCheck = TutorialVm.CheckTutorial()

        If TutCheck = True Then
            Dim Ts = New TutorialOnScreen()
            Ts.MdiParent = Me
            Ts.Show()
            Ts.tabTutorial.SelectedIndex = 3
            Ts.TabACAguide.SelectedIndex = 3

        End If

        ' forSearch keeps its default value unless a Case assigns it; the If below opens a window
        ' only when it is non-zero.
        Dim forSearch As IrsFormType
        Dim dlgDataList As DataList


        ' The menu text must match an enum description exactly, because each Case compares it with
        ' EnumUtil.GetEnumDescription of one IrsFormType.
        Select Case lnk.Text

            ' W-3 is gated by the W-2 availability flag, and W-3c further down by the W-2c flag.
            Case EnumUtil.GetEnumDescription(IrsFormType.W3)

                If CurrMdiHostVm.AvailW2 Then
                    forSearch = Enums.IrsFormType.W3
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.W3))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.W3c)

                If CurrMdiHostVm.AvailW2c Then
                    forSearch = Enums.IrsFormType.W3c
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.W3c))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1098)

                If CurrMdiHostVm.Avail1098 Then
                    forSearch = Enums.IrsFormType.F1098
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1098))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1098E)

                If CurrMdiHostVm.Avail1098E Then
                    forSearch = Enums.IrsFormType.F1098E
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1098E))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1098T)

                If CurrMdiHostVm.Avail1098T Then
                    forSearch = Enums.IrsFormType.F1098T
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1098T))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1099A)

                If CurrMdiHostVm.Avail1099A Then
                    forSearch = Enums.IrsFormType.F1099A
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099A))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1099B)

                If CurrMdiHostVm.Avail1099B Then
                    forSearch = Enums.IrsFormType.F1099B
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099B))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1099C)

                If CurrMdiHostVm.Avail1099C Then
                    forSearch = Enums.IrsFormType.F1099C
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099C))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Div)

                If CurrMdiHostVm.Avail1099Div Then
                    forSearch = Enums.IrsFormType.F1099Div
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099Div))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1099G)

                If CurrMdiHostVm.Avail1099G Then
                    forSearch = Enums.IrsFormType.F1099G
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099G))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Int)

                If CurrMdiHostVm.Avail1099Int Then
                    forSearch = Enums.IrsFormType.F1099Int
                    dlgWidth = 1250
                    MoveTab = 910
                    dtWidth = 920

                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099Int))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Misc)

                If CurrMdiHostVm.Avail1099Misc Then
                    forSearch = Enums.IrsFormType.F1099Misc
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099Misc))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Nec)

                If CurrMdiHostVm.Avail1099Nec Then
                    forSearch = Enums.IrsFormType.F1099Nec
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099Nec))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Patr)

                If CurrMdiHostVm.Avail1099Patr Then
                    forSearch = Enums.IrsFormType.F1099Patr
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099Patr))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1099R)

                If CurrMdiHostVm.Avail1099R Then
                    forSearch = Enums.IrsFormType.F1099R
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099R))
                    Return
                End If


            Case EnumUtil.GetEnumDescription(IrsFormType.F1099S)

                If CurrMdiHostVm.Avail1099S Then
                    forSearch = Enums.IrsFormType.F1099S
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1099S))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.W2g)

                If CurrMdiHostVm.AvailW2g Then
                    forSearch = Enums.IrsFormType.W2g
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.W2g))
                    Return
                End If

            ' Unlike the other cases, an unavailable 5498 is reported through GoldeMasterMessage
            ' with the form description rather than through FormAvailable in a MsgBox.
            Case EnumUtil.GetEnumDescription(IrsFormType.F5498)

                If CurrMdiHostVm.Avail5498 Then
                    forSearch = Enums.IrsFormType.F5498
                Else
                    CurrMdiHostVm.GoldeMasterMessage(EnumUtil.GetEnumDescription(IrsFormType.F5498))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.W2)

                If CurrMdiHostVm.AvailW2 Then
                    forSearch = Enums.IrsFormType.W2
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.W2))
                    Return
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.W2c)

                If CurrMdiHostVm.AvailW2c Then
                    forSearch = Enums.IrsFormType.W2c
                    dlgWidth = 1260
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.W2c))
                    Return
                End If

            ' The 1096 summary is gated by the 1099-MISC availability flag, and it uses a wider
            ' 1230 layout with a 890 tab and a 900 tab control.
            Case EnumUtil.GetEnumDescription(IrsFormType.F1096)

                If CurrMdiHostVm.Avail1099Misc Then
                    forSearch = Enums.IrsFormType.F1096

                    dlgWidth = 1230
                    MoveTab = 890
                    dtWidth = 900


                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1096))
                    Return

                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F9594B)

                If CurrMdiHostVm.Avail9594B Then
                    forSearch = Enums.IrsFormType.F9594B
                    dlgWidth = 1260
                    MoveTab = 920
                    dtWidth = 930

                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F9594B))
                    Return

                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F9594C)

                If CurrMdiHostVm.Avail9594C Then
                    forSearch = Enums.IrsFormType.F9594C
                    dlgWidth = 1340
                    MoveTab = 980
                    dtWidth = 990

                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F9594C))
                    Return

                End If


            ' 1094-B and 1094-C are gated by the same flags as 9594B and 9594C; 1094-B keeps the
            ' default layout, and 1094-C changes only the dialog width, to 1200.
            Case EnumUtil.GetEnumDescription(IrsFormType.F1094B)

                If CurrMdiHostVm.Avail9594B Then
                    forSearch = Enums.IrsFormType.F1094B
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1094B))
                    Return

                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.F1094C)

                If CurrMdiHostVm.Avail9594C Then
                    forSearch = Enums.IrsFormType.F1094C
                    dlgWidth = 1200
                Else
                    MsgBox(CurrMdiHostVm.FormAvailable, MsgBoxStyle.Information, EnumUtil.GetEnumDescription(IrsFormType.F1094C))
                    Return

                End If

            ' For unmatched menu text, GoldeMasterMessage is called with an empty string and
            ' forSearch is set to Nothing, which gives the enum its zero value, so no DataList
            ' opens.
            Case Else

                CurrMdiHostVm.GoldeMasterMessage(String.Empty)

                forSearch = Nothing

        End Select

        ' An Enum in an If is converted to Boolean, so any non-zero form type counts as True.
        If forSearch Then

            ' Clears the tax data table held on BaseIrsFormVm before the new list window is built
            ' for the chosen form type.
            BaseIrsFormVm.DtTax.Clear()

            dlgDataList = New DataList(CurrMdiHostVm, forSearch)
            dlgDataList.MdiParent = Me

            ' When the host title contains "ACA", the payer/recipient captions are relabelled in
            ' company/employee terms; other titles keep the DataList's own captions.
            If Me.Text.Contains("ACA") Then

                dlgDataList.Text = "Company and Employee Selection"

                dlgDataList.lblCompany.Text = "Company:"
                dlgDataList.gbxRecipients.Text = "Employees"
                dlgDataList.lblEmployees.Text = "Employees (forms not ready to file)"
                dlgDataList.lbReadyToFile.Text = "Employees (forms ready to file)"

            End If

            ' The dialog and tab sizes are set after construction and before Show, using the
            ' defaults or the per-form overrides chosen above.
            dlgDataList.Width = dlgWidth
            dlgDataList.Height = dlgHeight

            'added the following after the upgrade
            dlgDataList.TabControl1.Width = dtWidth
            dlgDataList.tabIrsForm.Width = MoveTab
            dlgDataList.Show()

            ' These prompts come after Show, so the DataList is already visible behind them.
            ' String.Contains is case-sensitive, so the W-2c notice depends on the menu text
            ' containing "W-2C" in capitals.
            If lnk.Text.Contains("1096") Then
                MsgBox("1.Select your Payer/Company from the list on the left." & vbCrLf & "2.Choose the Tax Form for which you want to view the 1096 Summary from the boxes below.", MsgBoxStyle.Information, "Reminder")
            ElseIf lnk.Text.Contains("W-2C") Then
                ' The correction notice is modal and centred on its parent, so the user must
                ' dismiss it before working in the DataList.
                Dim formNotice As New CorrectionFormNotice(CurrMdiHostVm) With {
                    .StartPosition = FormStartPosition.CenterParent
                    }
                formNotice.ShowDialog()
            End If


            ' Called once the new windows are open; it runs only when a form was actually opened.
            MyMsg.FlushMemory()

        End If


    End Sub

    ''' <summary>
    ''' Opens the instructions dialog modally unless a DataList child survives CloseForms.
    ''' </summary>
    Private Sub mnuInstructions_Click(sender As Object, e As EventArgs) Handles mnuInstructions.Click

        CloseForms()

        ' The name test is case-insensitive because the child's Name is lower-cased first; any
        ' match counts, and Count is compared with 0.
        Dim dataListExists As Integer = (From child In MdiChildren
                Where child.Name.ToLower.Contains("datalist")
                Select 1).Count

        If dataListExists > 0 Then
            Return
        End If

        Dim dlgInstructions As New Instructions
        dlgInstructions.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reuses an existing TutorialOnScreen child if there is one. The Preparer table is marked only
    ''' when a new tutorial window is created.
    ''' </summary>
    Private Sub mnuTutorial_Click(sender As Object, e As EventArgs) Handles mnuTutorial.Click
        CloseForms()
        Dim dataListExists As Integer = (From child In MdiChildren
                         Where child.Name.ToLower.Contains("datalist")
                         Select 1).Count

        If dataListExists > 0 Then
            Return
        End If

        ' FirstOrDefault returns Nothing when no tutorial child is open, which selects the branch
        ' that creates one.
        Dim dlgTutorial = (From f In MdiChildren
                             Where TypeOf f Is TutorialOnScreen
                             Select f).FirstOrDefault

        If dlgTutorial Is Nothing Then
            dlgTutorial = New TutorialOnScreen
            dlgTutorial.MdiParent = Me
            dlgTutorial.Show()
            'update the preprarer table to show the tutorial was viewed
            Dim updateSql As String
            Dim ChangeYes = "TRUE"

            ' The statement has no WHERE clause, so hasTutorials is set to 'TRUE' on every
            ' Preparer row; only a constant is concatenated into it.
            updateSql = "UPDATE Preparer SET " &
                 "hasTutorials = '" & ChangeYes & "'"

            CurrMdiHostVm.UpdateDetails(updateSql)
        Else
            ' An existing tutorial is only shown again, without another database update.
            dlgTutorial.Show()
        End If


    End Sub

    ''' <summary>
    ''' Loads filers and data onto CurrMdiHostVm before the spreadsheet import dialog opens modally,
    ''' unless a DataList child survives CloseForms.
    ''' </summary>
    Private Sub mnuImportCurrentYear_Click(sender As Object, e As EventArgs) Handles mnuImportCurrentYear.Click

        CloseForms()

        Dim dataListExists As Integer = (From child In MdiChildren
                                         Where child.Name.ToLower.Contains("datalist")
                                         Select 1).Count

        If dataListExists > 0 Then
            Return
        End If

        CurrMdiHostVm.GetFilers()

        Dim dlgExcelImport As ExcelImport

        CurrMdiHostVm.GetData()

        ' If the first load left the filer list empty, GetFilers is called once more after GetData
        ' and before the import dialog is built.
        If CurrMdiHostVm.Filers.Count = 0 Then


            CurrMdiHostVm.GetFilers()

        End If

        ' The import dialog receives the shared view model and Nothing as its second argument.
        dlgExcelImport = New ExcelImport(CurrMdiHostVm, Nothing)
        dlgExcelImport.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the payee error dialog modally with the shared view model, unless a DataList child
    ''' survives CloseForms.
    ''' </summary>
    Private Sub mnuPayeeErr_Click(sender As Object, e As EventArgs) Handles mnuPayeeErr.Click

        CloseForms()

        Dim dataListExists As Integer = (From child In MdiChildren
                                         Where child.Name.ToLower.Contains("datalist")
                                         Select 1).Count

        If dataListExists > 0 Then
            Return
        End If

        Dim dlgPayeesErr As New PayeesErr(CurrMdiHostVm)
        Dim response As DialogResult
        response = dlgPayeesErr.ShowDialog()


    End Sub

End Class
