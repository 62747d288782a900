' MenuLsl, MenuTfp and MenuAca set up the shared MdiHost form for one product mode each. They hide
' and disable unrelated menu and popup items, set the window icon and background, and fill in the
' 1095 tooltips. They also read the first row of the GetPreparer query to decide which Calvitro
' and e-filing items are enabled. These methods only turn off items and never restore ones turned
' off by another call (apart from MenuAca turning FTECalculator back on), so calling more than one
' leaves every item any of them hid still hidden. AcaMenuList and LslMenuList let a caller show or
' hide a whole group of items with one flag.
Option Explicit On
Imports LanraNix.Utilities
Imports LanraNix.Utilities.QueryBuilder
Imports LanraNix.TaxSoftware.Enums
Imports System.Drawing
Imports LanraNix.TaxSoftware.ViewModel

Public Class MenuBuilder
    ''' <summary>
    ''' View model used only by MenuLsl, which gets the preparer row through GetDetails; the other
    ''' two modes run the same query straight through DbUtils.
    ''' </summary>
    Public CurrMdiHostVm As New MdiHostVm
    Public Sub New(applicationPermission As ApplicationPermissionEnum)

    End Sub
    ''' <summary>
    ''' Hides the FTE calculator, applies the LSL icon and background, sets the Calvitro items from
    ''' the preparer row, and writes the 1095-B/C tooltips saying those forms cannot be e-filed.
    ''' </summary>
    Public Sub MenuLsl()
        MdiHost.FTECalculator.Enabled = False
        MdiHost.FTECalculator.Visible = False
        MdiHost.Icon = My.Resources.LSL_App
        MdiHost.BackgroundImage = My.Resources.LSL_Background
        ' Rows(0) is read without checking the row count, so the query must return at least one
        ' row with IsUsed and PartnerWebsite columns, or this method throws before any tooltip is
        ' set.
        Dim drow As DataTable = CurrMdiHostVm.GetDetails(GetPreparer)
        ' The test is an exact, case-sensitive string match. A Boolean True gives "True", while
        ' False, DBNull (which gives ""), "true" or "1" all take the Else branch.
        If drow.Rows(0)("IsUsed").ToString = "True" Then
            If Not String.IsNullOrEmpty(drow.Rows(0)("IsUsed").ToString) Then
                ' When IsUsed is "True", the account item is switched off and electronic filing is
                ' switched on. These two items keep these values because the later block does not
                ' touch them.
                MdiHost.mnuCalvitroAccount.Enabled = False
                MdiHost.mnuElectronicFiling.Enabled = True
                MdiHost.mnuCalvitroProgress.Enabled = True
                MdiHost.mnuCalvitroSite.Enabled = True
                MdiHost.mnuCalvitroSettings.Enabled = True
            Else
                MdiHost.mnuCalvitroAccount.Enabled = True
                MdiHost.mnuElectronicFiling.Enabled = False
                MdiHost.mnuCalvitroProgress.Enabled = False
                MdiHost.mnuCalvitroSite.Enabled = False
                MdiHost.mnuCalvitroSettings.Enabled = False
            End If
        Else
            ' When the preparer is not marked as used, the account item is the only Calvitro item
            ' left enabled here.
            MdiHost.mnuCalvitroAccount.Enabled = True
            MdiHost.mnuElectronicFiling.Enabled = False
            MdiHost.mnuCalvitroProgress.Enabled = False
            MdiHost.mnuCalvitroSite.Enabled = False
            MdiHost.mnuCalvitroSettings.Enabled = False
        End If

        ' This block runs after the IsUsed block and sets Progress, Site and Settings again.
        ' The final state of those three menus comes from here and needs both IsUsed and a partner website.
        If drow.Rows(0)("IsUsed").ToString = "True" AndAlso Not String.IsNullOrEmpty(drow.Rows(0)("PartnerWebsite").ToString) Then
            MdiHost.mnuCalvitroProgress.Enabled = True
            MdiHost.mnuCalvitroSite.Enabled = True
            MdiHost.mnuCalvitroSettings.Enabled = True
        Else
            MdiHost.mnuCalvitroProgress.Enabled = False
            MdiHost.mnuCalvitroSite.Enabled = False
            MdiHost.mnuCalvitroSettings.Enabled = False
        End If

        ' Each double vbCrLf leaves a blank line between tooltip paragraphs. Only the last
        ' sentence differs from the ACA text built in MenuAca.
        Dim toolTextBuilder As String = "Use Form 1095-B to report certain information to the IRS and to taxpayers " & vbCrLf
        toolTextBuilder = toolTextBuilder + "about individuals who are covered by minimum essential coverage. " & vbCrLf & vbCrLf
        toolTextBuilder = toolTextBuilder + "Eligibility for certain types of minimum essential coverage can affect " & vbCrLf
        toolTextBuilder = toolTextBuilder + "a taxpayer's eligibility for the premium tax credit." & vbCrLf & vbCrLf
        toolTextBuilder = toolTextBuilder + "This form can't be e-filed through the software." & vbCrLf

        Dim toolTextBuilder1 As String = "Employers with 50 or more full-time employees (including full-time equivalent employees) " & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "use Form 1095-C to report the information required under sections 6055 and 6056 about " & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "offers of health coverage and enrollment in health coverage for their employees. " & vbCrLf & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "Form 1095-C is used to report information about each employee. " & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "Form 1095-C is also used in determining the eligibility of employees for the premium tax credit. " & vbCrLf & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "Employers that offer employer-sponsored self-insured coverage also use Form 1095-C to report " & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "information to the IRS and to employees about individuals who have minimum essential coverage " & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "liable for the individual under the employer plan and therefore are not shared responsibility " & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "payment for the months that they are covered under the plan." & vbCrLf & vbCrLf
        toolTextBuilder1 = toolTextBuilder1 + "This form can't be e-filed through the software." & vbCrLf

        ' The main menu item and its matching popup item get the same string, so both show the
        ' same tooltip.
        MdiHost.mnu1095B.ToolTipText = toolTextBuilder
        MdiHost.mnu1095C.ToolTipText = toolTextBuilder1
        ' The popup items are also written by MenuAca, so their tooltip comes from whichever of
        ' the two methods ran last.
        MdiHost.popup1095B.ToolTipText = toolTextBuilder
        MdiHost.popup1095C.ToolTipText = toolTextBuilder1
    End Sub
    ''' <summary>
    ''' Hides and disables the items that the TFP mode does not offer, including the whole ACA group
    ''' and its popups, and then applies the TR icon and background and the Calvitro rules.
    ''' Separators have no action, so only their Visible property is set.
    ''' </summary>
    Public Sub MenuTfp()
        MdiHost.FTECalculator.Enabled = False
        MdiHost.FTECalculator.Visible = False
        MdiHost.mnu1098E.Enabled = False
        MdiHost.mnu1098E.Visible = False
        MdiHost.mnu1099A.Enabled = False
        MdiHost.mnu1099A.Visible = False
        MdiHost.mnu1099G.Enabled = False
        MdiHost.mnu1099G.Visible = False
        MdiHost.mnu1099Patr.Enabled = False
        MdiHost.mnu1099Patr.Visible = False
        MdiHost.mnuW2g.Enabled = False
        MdiHost.mnuW2g.Visible = False
        MdiHost.mnu5498.Enabled = False
        MdiHost.mnu5498.Visible = False
        ' Separator items are only hidden so that no empty divider lines stay around the removed
        ' form items.
        MdiHost.LSLmnuSepTax1.Visible = False
        MdiHost.mnuW2c.Enabled = False
        MdiHost.mnuW2c.Visible = False
        MdiHost.mnuW3C.Enabled = False
        MdiHost.mnuW3C.Visible = False
        MdiHost.mnuSepTax3.Visible = False
        MdiHost.mnuSepTax4.Visible = False
        MdiHost.mnuSepTax5.Visible = False
        MdiHost.mnuDivider5.Visible = False
        MdiHost.mnuUpgradeToXL.Visible = False
        MdiHost.popup1094B.Enabled = False
        MdiHost.popup1094B.Visible = False
        MdiHost.popup1094C.Enabled = False
        MdiHost.popup1094C.Visible = False
        MdiHost.popup1095B.Enabled = False
        MdiHost.popup1095B.Visible = False
        MdiHost.popup1095C.Enabled = False
        MdiHost.popup1095C.Visible = False
        MdiHost.popup1098E.Enabled = False
        MdiHost.popup1098E.Visible = False
        MdiHost.popup1099A.Enabled = False
        MdiHost.popup1099A.Visible = False
        MdiHost.popup1099G.Enabled = False
        MdiHost.popup1099G.Visible = False
        MdiHost.popup1099Patr.Enabled = False
        MdiHost.popup1099Patr.Visible = False
        MdiHost.popupW2g.Enabled = False
        MdiHost.popupW2g.Visible = False
        MdiHost.popup5498.Enabled = False
        MdiHost.popup5498.Visible = False
        MdiHost.popupW2c.Enabled = False
        MdiHost.popupW2c.Visible = False
        MdiHost.popupW3c.Enabled = False
        MdiHost.popupW3c.Visible = False
        MdiHost.mnuSepTax7.Enabled = False
        ' The ACA parent item is disabled and hidden together with its separator, so none of its
        ' submenu items can be reached.
        MdiHost.mnuACA.Enabled = False
        MdiHost.mnuSepTax7.Visible = False
        MdiHost.mnuACA.Visible = False
        MdiHost.ToolStripMenuItemACA.Visible = False
        MdiHost.ToolStripSeparator3.Visible = False
        MdiHost.ToolStripSeparator4.Visible = False
        MdiHost.ToolStripSeparator5.Visible = False
        MdiHost.ToolStripSeparator6.Visible = False
        MdiHost.Icon = My.Resources.TR_App
        MdiHost.BackgroundImage = My.Resources.TR_background

        ' The connection string and GetPreparer query are the same inputs MenuAca uses. An empty
        ' first table throws at Rows(0), just as in MenuLsl.
        Dim oDs As DataSet = DbUtils.ExecuteSqLiteDataset(TaxSoftware.ViewModel.Base.DataConnString, GetPreparer)

        Dim drow As DataTable = oDs.Tables(0)
        ' Same two-step Calvitro logic as MenuLsl. The first block decides the account and
        ' electronic filing items, and the block below has the final say on Progress, Site and
        ' Settings.
        If oDs.Tables(0).Rows(0)("IsUsed").ToString = "True" Then
            If Not String.IsNullOrEmpty(drow.Rows(0)("IsUsed").ToString) Then
                MdiHost.mnuCalvitroAccount.Enabled = False
                MdiHost.mnuElectronicFiling.Enabled = True
                MdiHost.mnuCalvitroProgress.Enabled = True
                MdiHost.mnuCalvitroSite.Enabled = True
                MdiHost.mnuCalvitroSettings.Enabled = True
            Else
                MdiHost.mnuCalvitroAccount.Enabled = True
                MdiHost.mnuElectronicFiling.Enabled = False
                MdiHost.mnuCalvitroProgress.Enabled = False
                MdiHost.mnuCalvitroSite.Enabled = False
                MdiHost.mnuCalvitroSettings.Enabled = False
            End If
        Else
            MdiHost.mnuCalvitroAccount.Enabled = True
            MdiHost.mnuElectronicFiling.Enabled = False
            MdiHost.mnuCalvitroProgress.Enabled = False
            MdiHost.mnuCalvitroSite.Enabled = False
            MdiHost.mnuCalvitroSettings.Enabled = False
        End If

        ' Example: IsUsed "True" with an empty PartnerWebsite leaves Account disabled and
        ' ElectronicFiling enabled, but Progress, Site and Settings end up disabled. IsUsed "True"
        ' with a website set turns all three on.
        If oDs.Tables(0).Rows(0)("IsUsed").ToString = "True" AndAlso Not String.IsNullOrEmpty(oDs.Tables(0).Rows(0)("PartnerWebsite").ToString) Then
            MdiHost.mnuCalvitroProgress.Enabled = True
            MdiHost.mnuCalvitroSite.Enabled = True
            MdiHost.mnuCalvitroSettings.Enabled = True
        Else
            MdiHost.mnuCalvitroProgress.Enabled = False
            MdiHost.mnuCalvitroSite.Enabled = False
            MdiHost.mnuCalvitroSettings.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the FTE calculator, hides every W-2 and 1099 style item and their separators, renames
    ''' the data menus for companies and employees, sets the ACA tooltips, and then applies the
    ''' Calvitro rules from the database.
    ''' </summary>
    Public Sub MenuAca()
        MdiHost.FTECalculator.Enabled = True
        MdiHost.FTECalculator.Visible = True
        MdiHost.mnu1096.Enabled = False
        MdiHost.mnu1096.Visible = False
        MdiHost.mnuW3.Enabled = False
        MdiHost.mnuW3.Visible = False
        MdiHost.mnuW3C.Enabled = False
        MdiHost.mnuW3C.Visible = False
        MdiHost.mnu1098.Enabled = False
        MdiHost.mnu1098.Visible = False
        MdiHost.mnu1098E.Enabled = False
        MdiHost.mnu1098E.Visible = False
        MdiHost.mnu1098T.Enabled = False
        MdiHost.mnu1098T.Visible = False
        MdiHost.mnu1099A.Enabled = False
        MdiHost.mnu1099A.Visible = False
        MdiHost.mnu1099B.Enabled = False
        MdiHost.mnu1099B.Visible = False
        MdiHost.mnu1099C.Enabled = False
        MdiHost.mnu1099C.Visible = False
        MdiHost.mnu1099Div.Enabled = False
        MdiHost.mnu1099Div.Visible = False
        MdiHost.mnu1099G.Enabled = False
        MdiHost.mnu1099G.Visible = False
        MdiHost.mnu1099Int.Enabled = False
        MdiHost.mnu1099Int.Visible = False
        MdiHost.mnu1099misc.Enabled = False
        MdiHost.mnu1099misc.Visible = False
        MdiHost.mnu1099Patr.Enabled = False
        MdiHost.mnu1099Patr.Visible = False
        MdiHost.mnu1099R.Enabled = False
        MdiHost.mnu1099R.Visible = False
        MdiHost.mnu1099S.Enabled = False
        MdiHost.mnu1099S.Visible = False
        MdiHost.mnuW2g.Enabled = False
        MdiHost.mnuW2g.Visible = False
        MdiHost.mnu5498.Enabled = False
        MdiHost.mnu5498.Visible = False
        MdiHost.mnuW2.Enabled = False
        MdiHost.mnuW2.Visible = False
        MdiHost.mnuW2c.Enabled = False
        MdiHost.mnuW2c.Visible = False
        ' Hiding mnuNonEmpForm and mnuEmpForms here removes the employer and non-employer groups
        ' that LslMenuList would otherwise show.
        MdiHost.mnuNonEmpForm.Visible = False
        MdiHost.mnuSepTax1.Visible = False
        MdiHost.mnuSepTax2.Visible = False
        MdiHost.mnuSepTax3.Visible = False
        MdiHost.mnuSepTax4.Visible = False
        MdiHost.mnuSepTax5.Visible = False
        MdiHost.mnuEmpForms.Visible = False
        MdiHost.mnuSepTax6.Visible = False
        MdiHost.mnuDivider5.Visible = False
        MdiHost.mnuUpgradeToXL.Visible = False
        MdiHost.ToolStripMenuItemEmp.Visible = False
        MdiHost.ToolStripMenuItemNonEmp.Visible = False
        MdiHost.ToolStripMenuItemNonEmp.Visible = False
        MdiHost.ToolStripMenuItemEmp.Visible = False
        MdiHost.ToolStripSeparator1.Visible = False
        MdiHost.ToolStripSeparator2.Visible = False
        MdiHost.ToolStripSeparator3.Visible = False
        MdiHost.ToolStripSeparator4.Visible = False
        MdiHost.ToolStripSeparator6.Visible = False
        MdiHost.Icon = My.Resources.ACA_App
        MdiHost.BackgroundImage = My.Resources.ACA_Background
        ' All five of these items are set again by the database blocks at the end of the method.
        ' These disabled values only remain if the query or the row lookup throws first.
        MdiHost.mnuCalvitroAccount.Enabled = False
        MdiHost.mnuElectronicFiling.Enabled = False
        MdiHost.mnuCalvitroProgress.Enabled = False
        MdiHost.mnuCalvitroSite.Enabled = False
        MdiHost.mnuCalvitroSettings.Enabled = False
        ' mnuBenefit is the only item this method enables, apart from FTECalculator and the
        ' database-driven Calvitro items.
        MdiHost.mnuBenefit.Enabled = True
        ' In menu text a single & marks the mnemonic letter, so && is needed for a literal
        ' ampersand to appear in "Companies & Employees".
        MdiHost.mnuData.Text = "Companies && Employees"
        MdiHost.mnuManageFilersAndRecipients.Text = "Manage Companies && Employees"
        MdiHost.mnuPayerRecipients.Text = "Company/Employees Report"
        MdiHost.mnuTaxForm.Text = "Forms"
        MdiHost.mnuTaxPrint.Text = "Print ACA Forms"
        ' The totals menu is hidden in this mode, while the other data menus are renamed rather
        ' than removed.
        MdiHost.mnuTotals.Visible = False
        MdiHost.mnuImportLastYear.Text = "Import Prior Year Company && Employee Data"
        ' This text matches the MenuLsl tooltip except that its last sentence says the form can be
        ' e-filed.
        Dim toolTextBuilder As String = "Use Form 1095-B to report certain information to the IRS and to taxpayers " & vbCrLf
        toolTextBuilder += "about individuals who are covered by minimum essential coverage. " & vbCrLf & vbCrLf
        toolTextBuilder += "Eligibility for certain types of minimum essential coverage can affect " & vbCrLf
        toolTextBuilder += "a taxpayer's eligibility for the premium tax credit." & vbCrLf & vbCrLf
        toolTextBuilder += "This form can be e-filed through the software." & vbCrLf
        Dim toolTextBuilder1 As String = "Employers with 50 or more full-time employees (including full-time equivalent employees) " & vbCrLf
        toolTextBuilder1 += "use Form 1095-C to report the information required under sections 6055 and 6056 about " & vbCrLf
        toolTextBuilder1 += "offers of health coverage and enrollment in health coverage for their employees. " & vbCrLf & vbCrLf
        toolTextBuilder1 += "Form 1095-C is used to report information about each employee. " & vbCrLf
        toolTextBuilder1 += "Form 1095-C is also used in determining the eligibility of employees for the premium tax credit. " & vbCrLf & vbCrLf
        toolTextBuilder1 += "Employers that offer employer-sponsored self-insured coverage also use Form 1095-C to report " & vbCrLf
        toolTextBuilder1 += "information to the IRS and to employees about individuals who have minimum essential coverage " & vbCrLf
        toolTextBuilder1 += "liable for the individual under the employer plan and therefore are not shared responsibility " & vbCrLf
        ' This line ends without vbCrLf. The next line adds two, which gives the same blank-line
        ' spacing before the e-file sentence as the MenuLsl version.
        toolTextBuilder1 += "payment for the months that they are covered under the plan."
        toolTextBuilder1 = toolTextBuilder1 + vbCrLf & vbCrLf & "This form can be e-filed through the software." & vbCrLf

        ' The ACA-specific acaMnu items get the tooltips here, while the popup items are shared
        ' with MenuLsl.
        MdiHost.acaMnu1095B.ToolTipText = toolTextBuilder
        MdiHost.acaMnu1095C.ToolTipText = toolTextBuilder1
        MdiHost.popup1095B.ToolTipText = toolTextBuilder
        MdiHost.popup1095C.ToolTipText = toolTextBuilder1
        ' Run after all renaming and tooltip work, so a missing row fails only the Calvitro step
        ' and leaves the rest of the ACA layout in place.
        Dim oDs As DataSet = DbUtils.ExecuteSqLiteDataset(TaxSoftware.ViewModel.Base.DataConnString, GetPreparer)

        Dim drow As DataTable = oDs.Tables(0)
        If oDs.Tables(0).Rows(0)("IsUsed").ToString = "True" Then
            If Not String.IsNullOrEmpty(drow.Rows(0)("IsUsed").ToString) Then
                MdiHost.mnuCalvitroAccount.Enabled = False
                MdiHost.mnuElectronicFiling.Enabled = True
                MdiHost.mnuCalvitroProgress.Enabled = True
                MdiHost.mnuCalvitroSite.Enabled = True
                MdiHost.mnuCalvitroSettings.Enabled = True
            Else
                MdiHost.mnuCalvitroAccount.Enabled = True
                MdiHost.mnuElectronicFiling.Enabled = False
                MdiHost.mnuCalvitroProgress.Enabled = False
                MdiHost.mnuCalvitroSite.Enabled = False
                MdiHost.mnuCalvitroSettings.Enabled = False
            End If
        Else
            MdiHost.mnuCalvitroAccount.Enabled = True
            MdiHost.mnuElectronicFiling.Enabled = False
            MdiHost.mnuCalvitroProgress.Enabled = False
            MdiHost.mnuCalvitroSite.Enabled = False
            MdiHost.mnuCalvitroSettings.Enabled = False
        End If

        ' Same final override as in the other modes: Progress, Site and Settings need IsUsed
        ' "True" and a non-empty PartnerWebsite.
        If oDs.Tables(0).Rows(0)("IsUsed").ToString = "True" AndAlso Not String.IsNullOrEmpty(oDs.Tables(0).Rows(0)("PartnerWebsite").ToString) Then
            MdiHost.mnuCalvitroProgress.Enabled = True
            MdiHost.mnuCalvitroSite.Enabled = True
            MdiHost.mnuCalvitroSettings.Enabled = True
        Else
            MdiHost.mnuCalvitroProgress.Enabled = False
            MdiHost.mnuCalvitroSite.Enabled = False
            MdiHost.mnuCalvitroSettings.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sets Enabled and Visible together from one flag for the four ACA forms, so True shows them
    ''' and makes them usable, and False removes them completely. The flag is only read, so ByRef
    ''' never changes the caller's variable.
    ''' </summary>
    Public Sub AcaMenuList(ByRef bEnabled As Boolean)
        MdiHost.acaMnu1095B.Enabled = bEnabled
        MdiHost.acaMnu1095C.Enabled = bEnabled
        MdiHost.acaMnu1094B.Enabled = bEnabled
        MdiHost.acaMnu1094C.Enabled = bEnabled

        MdiHost.acaMnu1095B.Visible = bEnabled
        MdiHost.acaMnu1095C.Visible = bEnabled
        MdiHost.acaMnu1094B.Visible = bEnabled
        MdiHost.acaMnu1094C.Visible = bEnabled
    End Sub
    ''' <summary>
    ''' Same pattern for the employer forms, non-employer forms and ACA parent items and their
    ''' separators. Passing False hides the groups that MenuTfp and MenuAca do not hide on their
    ''' own.
    ''' </summary>
    Public Sub LslMenuList(ByRef bEnabled As Boolean)
        MdiHost.mnuEmpForms.Enabled = bEnabled
        MdiHost.mnuSepTax6.Enabled = bEnabled
        MdiHost.mnuNonEmpForm.Enabled = bEnabled
        MdiHost.mnuSepTax7.Enabled = bEnabled
        MdiHost.mnuACA.Enabled = bEnabled

        MdiHost.mnuEmpForms.Visible = bEnabled
        MdiHost.mnuSepTax6.Visible = bEnabled
        MdiHost.mnuNonEmpForm.Visible = bEnabled
        MdiHost.mnuSepTax7.Visible = bEnabled
        MdiHost.mnuACA.Visible = bEnabled
    End Sub
    Public Sub TfpMenuList(ByRef bEnabled As Boolean)
    End Sub
    Public Sub MenuForGoldMaster()

    End Sub
End Class
