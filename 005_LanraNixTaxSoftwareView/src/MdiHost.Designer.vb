Imports System.ComponentModel

Partial Class MdiHost
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New Container()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(MdiHost))
        MainCommonDialogSave = New SaveFileDialog()
        MainCommonDialogOpen = New OpenFileDialog()
        MainCommonDialogPreview = New PrintPreviewDialog()
        MainCommonDialogPrint = New Printing.PrintDocument()
        MainMenuStrip1 = New MenuStrip()
        mnuFile = New ToolStripMenuItem()
        mnuExit = New ToolStripMenuItem()
        mnuData = New ToolStripMenuItem()
        mnuManageFilersAndRecipients = New ToolStripMenuItem()
        mnuPayeeErr = New ToolStripMenuItem()
        FTECalculator = New ToolStripMenuItem()
        mnuTaxForm = New ToolStripMenuItem()
        mnuEmpForms = New ToolStripMenuItem()
        mnuW2 = New ToolStripMenuItem()
        mnuW3 = New ToolStripMenuItem()
        LSLmnuSepTax1 = New ToolStripSeparator()
        mnuW2c = New ToolStripMenuItem()
        mnuW3C = New ToolStripMenuItem()
        mnuSepTax6 = New ToolStripSeparator()
        mnuNonEmpForm = New ToolStripMenuItem()
        mnu1098 = New ToolStripMenuItem()
        mnu1098E = New ToolStripMenuItem()
        mnu1098T = New ToolStripMenuItem()
        mnuSepTax1 = New ToolStripSeparator()
        mnu1099A = New ToolStripMenuItem()
        mnu1099B = New ToolStripMenuItem()
        mnu1099C = New ToolStripMenuItem()
        mnu1099Cap = New ToolStripMenuItem()
        mnu1099Div = New ToolStripMenuItem()
        mnu1099G = New ToolStripMenuItem()
        mnu1099Int = New ToolStripMenuItem()
        mnu1099Ltc = New ToolStripMenuItem()
        mnu1099misc = New ToolStripMenuItem()
        mnu1099nec = New ToolStripMenuItem()
        mnu1099Oid = New ToolStripMenuItem()
        mnu1099Patr = New ToolStripMenuItem()
        mnu1099Q = New ToolStripMenuItem()
        mnu1099R = New ToolStripMenuItem()
        mnu1099S = New ToolStripMenuItem()
        mnu1099Sa = New ToolStripMenuItem()
        mnuSepTax2 = New ToolStripSeparator()
        mnuW2g = New ToolStripMenuItem()
        mnuSepTax3 = New ToolStripSeparator()
        mnu3921 = New ToolStripMenuItem()
        mnu3922 = New ToolStripMenuItem()
        mnuSepTax4 = New ToolStripSeparator()
        mnu5498 = New ToolStripMenuItem()
        mnu5498Esa = New ToolStripMenuItem()
        mnu5498sa = New ToolStripMenuItem()
        mnuSepTax5 = New ToolStripSeparator()
        mnu1096 = New ToolStripMenuItem()
        mnuSepTax7 = New ToolStripSeparator()
        mnuACA = New ToolStripMenuItem()
        mnu1095B = New ToolStripMenuItem()
        mnu1094B = New ToolStripMenuItem()
        LSLmnuSepTaxACA = New ToolStripSeparator()
        mnu1095C = New ToolStripMenuItem()
        mnu1094C = New ToolStripMenuItem()
        acaMnu1095B = New ToolStripMenuItem()
        acaMnu1094B = New ToolStripMenuItem()
        ToolStripSeparatorACA = New ToolStripSeparator()
        acaMnu1095C = New ToolStripMenuItem()
        acaMnu1094C = New ToolStripMenuItem()
        mnuPrint = New ToolStripMenuItem()
        mnuTaxPrint = New ToolStripMenuItem()
        mnuCalvitro = New ToolStripMenuItem()
        mnuCalvitroAccount = New ToolStripMenuItem()
        mnuElectronicFiling = New ToolStripMenuItem()
        mnuCalvitroProgress = New ToolStripMenuItem()
        mnuEfiledStatus = New ToolStripMenuItem()
        mnuCalvitroSite = New ToolStripMenuItem()
        mnuCalvitroSettings = New ToolStripMenuItem()
        mnuBenefit = New ToolStripMenuItem()
        mnuReports = New ToolStripMenuItem()
        mnuMaster = New ToolStripMenuItem()
        mnuRecipients = New ToolStripMenuItem()
        mnuPayerRecipients = New ToolStripMenuItem()
        mnuSummary = New ToolStripMenuItem()
        mnuTotals = New ToolStripMenuItem()
        mnuMaintenance = New ToolStripMenuItem()
        mnuBakRes = New ToolStripMenuItem()
        mnuDivider1 = New ToolStripSeparator()
        mnuImportLastYear = New ToolStripMenuItem()
        mnuImportCurrentYear = New ToolStripMenuItem()
        mnuDivider2 = New ToolStripSeparator()
        mnuTaxPrinter = New ToolStripMenuItem()
        mnuExportPayerList = New ToolStripMenuItem()
        mnuDivider3 = New ToolStripSeparator()
        mnuUpdate = New ToolStripMenuItem()
        mnuDivider4 = New ToolStripSeparator()
        mnuRegister = New ToolStripMenuItem()
        mnuDivider5 = New ToolStripSeparator()
        mnuUpgradeToXL = New ToolStripMenuItem()
        mnuHelp = New ToolStripMenuItem()
        mnuUserGuide = New ToolStripMenuItem()
        mnuTutorial = New ToolStripMenuItem()
        mnuVideo = New ToolStripMenuItem()
        mnuOnlineHelp = New ToolStripMenuItem()
        ToolStripSeparator8 = New ToolStripSeparator()
        mnuInstructions = New ToolStripMenuItem()
        mnuDeadlines = New ToolStripMenuItem()
        mnuRequest = New ToolStripMenuItem()
        ToolStripSeparator9 = New ToolStripSeparator()
        mnuAboutCalvitroAcct = New ToolStripMenuItem()
        mnuAboutTaxSoftware = New ToolStripMenuItem()
        mnuPopup1 = New ContextMenuStrip(components)
        ToolStripMenuItemEmp = New ToolStripMenuItem()
        popupW2 = New ToolStripMenuItem()
        popupW3 = New ToolStripMenuItem()
        ToolStripSeparator6 = New ToolStripSeparator()
        popupW2c = New ToolStripMenuItem()
        popupW3c = New ToolStripMenuItem()
        ToolStripMenuItemNonEmp = New ToolStripMenuItem()
        popup1098 = New ToolStripMenuItem()
        popup1098E = New ToolStripMenuItem()
        popup1098T = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        popup1099A = New ToolStripMenuItem()
        popup1099B = New ToolStripMenuItem()
        popup1099C = New ToolStripMenuItem()
        popup1099Cap = New ToolStripMenuItem()
        popup1099Div = New ToolStripMenuItem()
        popup1099G = New ToolStripMenuItem()
        popup1099Int = New ToolStripMenuItem()
        popup1099Ltc = New ToolStripMenuItem()
        popup1099Misc = New ToolStripMenuItem()
        popup1099Nec = New ToolStripMenuItem()
        popup1099Oid = New ToolStripMenuItem()
        popup1099Patr = New ToolStripMenuItem()
        popup1099Q = New ToolStripMenuItem()
        popup1099R = New ToolStripMenuItem()
        popup1099S = New ToolStripMenuItem()
        popup1099Sa = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        popupW2g = New ToolStripMenuItem()
        ToolStripSeparator3 = New ToolStripSeparator()
        popup3921 = New ToolStripMenuItem()
        popup3922 = New ToolStripMenuItem()
        ToolStripSeparator4 = New ToolStripSeparator()
        popup5498 = New ToolStripMenuItem()
        popup5498Esa = New ToolStripMenuItem()
        popup5498Sa = New ToolStripMenuItem()
        ToolStripSeparator5 = New ToolStripSeparator()
        popup1096 = New ToolStripMenuItem()
        ToolStripMenuItemACA = New ToolStripMenuItem()
        popup1095B = New ToolStripMenuItem()
        popup1094B = New ToolStripMenuItem()
        ToolStripSeparator7 = New ToolStripSeparator()
        popup1095C = New ToolStripMenuItem()
        popup1094C = New ToolStripMenuItem()
        Timer = New System.Windows.Forms.Timer(components)
        picQuickHelp = New PictureBox()
        MainMenuStrip1.SuspendLayout()
        mnuPopup1.SuspendLayout()
        CType(picQuickHelp, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' MainCommonDialogOpen
        ' 
        MainCommonDialogOpen.FileName = "OpenFileDialog1"
        ' 
        ' MainCommonDialogPreview
        ' 
        MainCommonDialogPreview.AutoScrollMargin = New Size(0, 0)
        MainCommonDialogPreview.AutoScrollMinSize = New Size(0, 0)
        MainCommonDialogPreview.ClientSize = New Size(400, 300)
        MainCommonDialogPreview.Enabled = True
        MainCommonDialogPreview.Icon = CType(resources.GetObject("MainCommonDialogPreview.Icon"), Icon)
        MainCommonDialogPreview.Name = "MainCommonDialogPreview"
        MainCommonDialogPreview.Visible = False
        ' 
        ' MainMenuStrip1
        ' 
        MainMenuStrip1.ImageScalingSize = New Size(20, 20)
        MainMenuStrip1.Items.AddRange(New ToolStripItem() {mnuFile, mnuData, FTECalculator, mnuTaxForm, mnuPrint, mnuCalvitro, mnuReports, mnuMaintenance, mnuHelp})
        MainMenuStrip1.Location = New Point(0, 0)
        MainMenuStrip1.Name = "MainMenuStrip1"
        MainMenuStrip1.Padding = New Padding(7, 2, 0, 2)
        MainMenuStrip1.Size = New Size(1060, 24)
        MainMenuStrip1.TabIndex = 8
        ' 
        ' mnuFile
        ' 
        mnuFile.DropDownItems.AddRange(New ToolStripItem() {mnuExit})
        mnuFile.MergeAction = MergeAction.Remove
        mnuFile.Name = "mnuFile"
        mnuFile.ShowShortcutKeys = False
        mnuFile.Size = New Size(37, 20)
        mnuFile.Text = "File"
        ' 
        ' mnuExit
        ' 
        mnuExit.Name = "mnuExit"
        mnuExit.Size = New Size(93, 22)
        mnuExit.Text = "Exit"
        ' 
        ' mnuData
        ' 
        mnuData.DropDownItems.AddRange(New ToolStripItem() {mnuManageFilersAndRecipients, mnuPayeeErr})
        mnuData.MergeAction = MergeAction.Remove
        mnuData.Name = "mnuData"
        mnuData.Size = New Size(123, 20)
        mnuData.Text = "Payers && Recipients"
        ' 
        ' mnuManageFilersAndRecipients
        ' 
        mnuManageFilersAndRecipients.Name = "mnuManageFilersAndRecipients"
        mnuManageFilersAndRecipients.Size = New Size(224, 22)
        mnuManageFilersAndRecipients.Text = "Manage Payers && Recipients"
        ' 
        ' mnuPayeeErr
        ' 
        mnuPayeeErr.Name = "mnuPayeeErr"
        mnuPayeeErr.Size = New Size(224, 22)
        mnuPayeeErr.Text = "View Import Error List"
        ' 
        ' FTECalculator
        ' 
        FTECalculator.Name = "FTECalculator"
        FTECalculator.Size = New Size(94, 20)
        FTECalculator.Text = "FTE Calculator"
        ' 
        ' mnuTaxForm
        ' 
        mnuTaxForm.DropDownItems.AddRange(New ToolStripItem() {mnuEmpForms, mnuSepTax6, mnuNonEmpForm, mnuSepTax7, mnuACA, acaMnu1095B, acaMnu1094B, ToolStripSeparatorACA, acaMnu1095C, acaMnu1094C})
        mnuTaxForm.MergeAction = MergeAction.Remove
        mnuTaxForm.Name = "mnuTaxForm"
        mnuTaxForm.Size = New Size(72, 20)
        mnuTaxForm.Text = "Tax Forms"
        ' 
        ' mnuEmpForms
        ' 
        mnuEmpForms.DropDownItems.AddRange(New ToolStripItem() {mnuW2, mnuW3, LSLmnuSepTax1, mnuW2c, mnuW3C})
        mnuEmpForms.Font = New Font("Segoe UI", 9F)
        mnuEmpForms.Name = "mnuEmpForms"
        mnuEmpForms.Size = New Size(249, 22)
        mnuEmpForms.Text = "Employee Forms"
        ' 
        ' mnuW2
        ' 
        mnuW2.Font = New Font("Segoe UI", 9F)
        mnuW2.Name = "mnuW2"
        mnuW2.Size = New Size(105, 22)
        mnuW2.Text = "W-2"
        mnuW2.ToolTipText = resources.GetString("mnuW2.ToolTipText")
        ' 
        ' mnuW3
        ' 
        mnuW3.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        mnuW3.Name = "mnuW3"
        mnuW3.Size = New Size(105, 22)
        mnuW3.Text = "W-3"
        mnuW3.ToolTipText = "Anyone required to file Form W-2 must file Form W-3 to transmit Copy A of Forms W-2. " & vbCrLf & "Make a copy of Form W-3; keep it and Copy D (For Employer) " & vbCrLf & "of Forms W-2 with your records for 4 years." & vbCrLf
        ' 
        ' LSLmnuSepTax1
        ' 
        LSLmnuSepTax1.Name = "LSLmnuSepTax1"
        LSLmnuSepTax1.Size = New Size(102, 6)
        ' 
        ' mnuW2c
        ' 
        mnuW2c.Font = New Font("Segoe UI", 9F)
        mnuW2c.Name = "mnuW2c"
        mnuW2c.Size = New Size(105, 22)
        mnuW2c.Text = "W-2C"
        mnuW2c.ToolTipText = "This is a corrected Form W-2, Wage and Tax Statement," & vbCrLf & "(or Form W-2AS, W-2CM, W-2GU, W-2VI or W-2c) for the tax year shown in box c.  " & vbCrLf & vbCrLf & "This form can't be e-filed through the software." & vbCrLf
        ' 
        ' mnuW3C
        ' 
        mnuW3C.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        mnuW3C.Name = "mnuW3C"
        mnuW3C.Size = New Size(105, 22)
        mnuW3C.Text = "W-3C"
        mnuW3C.ToolTipText = resources.GetString("mnuW3C.ToolTipText")
        ' 
        ' mnuSepTax6
        ' 
        mnuSepTax6.Name = "mnuSepTax6"
        mnuSepTax6.Size = New Size(246, 6)
        ' 
        ' mnuNonEmpForm
        ' 
        mnuNonEmpForm.DropDownItems.AddRange(New ToolStripItem() {mnu1098, mnu1098E, mnu1098T, mnuSepTax1, mnu1099A, mnu1099B, mnu1099C, mnu1099Cap, mnu1099Div, mnu1099G, mnu1099Int, mnu1099Ltc, mnu1099misc, mnu1099nec, mnu1099Oid, mnu1099Patr, mnu1099Q, mnu1099R, mnu1099S, mnu1099Sa, mnuSepTax2, mnuW2g, mnuSepTax3, mnu3921, mnu3922, mnuSepTax4, mnu5498, mnu5498Esa, mnu5498sa, mnuSepTax5, mnu1096})
        mnuNonEmpForm.Font = New Font("Segoe UI", 9F)
        mnuNonEmpForm.Name = "mnuNonEmpForm"
        mnuNonEmpForm.Size = New Size(249, 22)
        mnuNonEmpForm.Text = "Nonemployee Forms"
        ' 
        ' mnu1098
        ' 
        mnu1098.AutoToolTip = True
        mnu1098.Font = New Font("Segoe UI", 9F)
        mnu1098.Name = "mnu1098"
        mnu1098.Size = New Size(131, 22)
        mnu1098.Text = "1098"
        mnu1098.ToolTipText = resources.GetString("mnu1098.ToolTipText")
        ' 
        ' mnu1098E
        ' 
        mnu1098E.AutoToolTip = True
        mnu1098E.Font = New Font("Segoe UI", 9F)
        mnu1098E.Name = "mnu1098E"
        mnu1098E.Size = New Size(131, 22)
        mnu1098E.Text = "1098-E"
        mnu1098E.ToolTipText = resources.GetString("mnu1098E.ToolTipText")
        ' 
        ' mnu1098T
        ' 
        mnu1098T.AutoToolTip = True
        mnu1098T.Font = New Font("Segoe UI", 9F)
        mnu1098T.Name = "mnu1098T"
        mnu1098T.Size = New Size(131, 22)
        mnu1098T.Text = "1098-T"
        mnu1098T.ToolTipText = resources.GetString("mnu1098T.ToolTipText")
        ' 
        ' mnuSepTax1
        ' 
        mnuSepTax1.Name = "mnuSepTax1"
        mnuSepTax1.Size = New Size(128, 6)
        ' 
        ' mnu1099A
        ' 
        mnu1099A.AutoToolTip = True
        mnu1099A.Font = New Font("Segoe UI", 9F)
        mnu1099A.Name = "mnu1099A"
        mnu1099A.Size = New Size(131, 22)
        mnu1099A.Text = "1099-A"
        mnu1099A.ToolTipText = resources.GetString("mnu1099A.ToolTipText")
        ' 
        ' mnu1099B
        ' 
        mnu1099B.AutoToolTip = True
        mnu1099B.Font = New Font("Segoe UI", 9F)
        mnu1099B.Name = "mnu1099B"
        mnu1099B.Size = New Size(131, 22)
        mnu1099B.Text = "1099-B"
        mnu1099B.ToolTipText = resources.GetString("mnu1099B.ToolTipText")
        ' 
        ' mnu1099C
        ' 
        mnu1099C.AutoToolTip = True
        mnu1099C.Font = New Font("Segoe UI", 9F)
        mnu1099C.Name = "mnu1099C"
        mnu1099C.Size = New Size(131, 22)
        mnu1099C.Text = "1099-C"
        mnu1099C.ToolTipText = resources.GetString("mnu1099C.ToolTipText")
        ' 
        ' mnu1099Cap
        ' 
        mnu1099Cap.AutoToolTip = True
        mnu1099Cap.Enabled = False
        mnu1099Cap.Font = New Font("Segoe UI", 9F)
        mnu1099Cap.Name = "mnu1099Cap"
        mnu1099Cap.Size = New Size(131, 22)
        mnu1099Cap.Text = "1099-CAP"
        mnu1099Cap.ToolTipText = resources.GetString("mnu1099Cap.ToolTipText")
        mnu1099Cap.Visible = False
        ' 
        ' mnu1099Div
        ' 
        mnu1099Div.AutoToolTip = True
        mnu1099Div.Font = New Font("Segoe UI", 9F)
        mnu1099Div.Name = "mnu1099Div"
        mnu1099Div.Size = New Size(131, 22)
        mnu1099Div.Text = "1099-DIV"
        mnu1099Div.ToolTipText = resources.GetString("mnu1099Div.ToolTipText")
        ' 
        ' mnu1099G
        ' 
        mnu1099G.AutoToolTip = True
        mnu1099G.Font = New Font("Segoe UI", 9F)
        mnu1099G.Name = "mnu1099G"
        mnu1099G.Size = New Size(131, 22)
        mnu1099G.Text = "1099-G"
        mnu1099G.ToolTipText = resources.GetString("mnu1099G.ToolTipText")
        ' 
        ' mnu1099Int
        ' 
        mnu1099Int.AutoToolTip = True
        mnu1099Int.Font = New Font("Segoe UI", 9F)
        mnu1099Int.Name = "mnu1099Int"
        mnu1099Int.Size = New Size(131, 22)
        mnu1099Int.Text = "1099-INT"
        mnu1099Int.ToolTipText = resources.GetString("mnu1099Int.ToolTipText")
        ' 
        ' mnu1099Ltc
        ' 
        mnu1099Ltc.AutoToolTip = True
        mnu1099Ltc.Enabled = False
        mnu1099Ltc.Font = New Font("Segoe UI", 9F)
        mnu1099Ltc.Name = "mnu1099Ltc"
        mnu1099Ltc.Size = New Size(131, 22)
        mnu1099Ltc.Text = "1099-LTC"
        mnu1099Ltc.ToolTipText = "Use Form 1099-LTC, Long-Term Care and Accelerated Death Benefits," & vbCrLf & " if you pay any long-term care benefits." & vbCrLf & " " & vbCrLf & "This form can't be e-filed through the software." & vbCrLf
        mnu1099Ltc.Visible = False
        ' 
        ' mnu1099misc
        ' 
        mnu1099misc.AutoToolTip = True
        mnu1099misc.Font = New Font("Segoe UI", 9F)
        mnu1099misc.Name = "mnu1099misc"
        mnu1099misc.Size = New Size(131, 22)
        mnu1099misc.Text = "1099-MISC"
        mnu1099misc.ToolTipText = resources.GetString("mnu1099misc.ToolTipText")
        ' 
        ' mnu1099nec
        ' 
        mnu1099nec.AutoToolTip = True
        mnu1099nec.Font = New Font("Segoe UI", 9F)
        mnu1099nec.Name = "mnu1099nec"
        mnu1099nec.Size = New Size(131, 22)
        mnu1099nec.Text = "1099-NEC"
        mnu1099nec.ToolTipText = resources.GetString("mnu1099nec.ToolTipText")
        ' 
        ' mnu1099Oid
        ' 
        mnu1099Oid.AutoToolTip = True
        mnu1099Oid.Enabled = False
        mnu1099Oid.Font = New Font("Segoe UI", 9F)
        mnu1099Oid.Name = "mnu1099Oid"
        mnu1099Oid.Size = New Size(131, 22)
        mnu1099Oid.Text = "1099-OID"
        mnu1099Oid.ToolTipText = resources.GetString("mnu1099Oid.ToolTipText")
        mnu1099Oid.Visible = False
        ' 
        ' mnu1099Patr
        ' 
        mnu1099Patr.AutoToolTip = True
        mnu1099Patr.Font = New Font("Segoe UI", 9F)
        mnu1099Patr.Name = "mnu1099Patr"
        mnu1099Patr.Size = New Size(131, 22)
        mnu1099Patr.Text = "1099-PATR"
        mnu1099Patr.ToolTipText = resources.GetString("mnu1099Patr.ToolTipText")
        ' 
        ' mnu1099Q
        ' 
        mnu1099Q.AutoToolTip = True
        mnu1099Q.Enabled = False
        mnu1099Q.Font = New Font("Segoe UI", 9F)
        mnu1099Q.Name = "mnu1099Q"
        mnu1099Q.Size = New Size(131, 22)
        mnu1099Q.Text = "1099-Q"
        mnu1099Q.ToolTipText = resources.GetString("mnu1099Q.ToolTipText")
        mnu1099Q.Visible = False
        ' 
        ' mnu1099R
        ' 
        mnu1099R.AutoToolTip = True
        mnu1099R.Font = New Font("Segoe UI", 9F)
        mnu1099R.Name = "mnu1099R"
        mnu1099R.Size = New Size(131, 22)
        mnu1099R.Text = "1099-R"
        mnu1099R.ToolTipText = resources.GetString("mnu1099R.ToolTipText")
        ' 
        ' mnu1099S
        ' 
        mnu1099S.AutoToolTip = True
        mnu1099S.Font = New Font("Segoe UI", 9F)
        mnu1099S.Name = "mnu1099S"
        mnu1099S.Size = New Size(131, 22)
        mnu1099S.Text = "1099-S"
        mnu1099S.ToolTipText = resources.GetString("mnu1099S.ToolTipText")
        ' 
        ' mnu1099Sa
        ' 
        mnu1099Sa.AutoToolTip = True
        mnu1099Sa.Enabled = False
        mnu1099Sa.Font = New Font("Segoe UI", 9F)
        mnu1099Sa.Name = "mnu1099Sa"
        mnu1099Sa.Size = New Size(131, 22)
        mnu1099Sa.Text = "1099-SA"
        mnu1099Sa.ToolTipText = resources.GetString("mnu1099Sa.ToolTipText")
        mnu1099Sa.Visible = False
        ' 
        ' mnuSepTax2
        ' 
        mnuSepTax2.Name = "mnuSepTax2"
        mnuSepTax2.Size = New Size(128, 6)
        ' 
        ' mnuW2g
        ' 
        mnuW2g.AutoToolTip = True
        mnuW2g.Font = New Font("Segoe UI", 9F)
        mnuW2g.Name = "mnuW2g"
        mnuW2g.Size = New Size(131, 22)
        mnuW2g.Text = "W-2G"
        mnuW2g.ToolTipText = resources.GetString("mnuW2g.ToolTipText")
        ' 
        ' mnuSepTax3
        ' 
        mnuSepTax3.Name = "mnuSepTax3"
        mnuSepTax3.Size = New Size(128, 6)
        ' 
        ' mnu3921
        ' 
        mnu3921.AutoToolTip = True
        mnu3921.Enabled = False
        mnu3921.Font = New Font("Segoe UI", 9F)
        mnu3921.Name = "mnu3921"
        mnu3921.Size = New Size(131, 22)
        mnu3921.Text = "3921"
        mnu3921.ToolTipText = resources.GetString("mnu3921.ToolTipText")
        mnu3921.Visible = False
        ' 
        ' mnu3922
        ' 
        mnu3922.AutoToolTip = True
        mnu3922.Enabled = False
        mnu3922.Font = New Font("Segoe UI", 9F)
        mnu3922.Name = "mnu3922"
        mnu3922.Size = New Size(131, 22)
        mnu3922.Text = "3922"
        mnu3922.ToolTipText = resources.GetString("mnu3922.ToolTipText")
        mnu3922.Visible = False
        ' 
        ' mnuSepTax4
        ' 
        mnuSepTax4.Name = "mnuSepTax4"
        mnuSepTax4.Size = New Size(128, 6)
        mnuSepTax4.Visible = False
        ' 
        ' mnu5498
        ' 
        mnu5498.AutoToolTip = True
        mnu5498.Font = New Font("Segoe UI", 9F)
        mnu5498.Name = "mnu5498"
        mnu5498.Size = New Size(131, 22)
        mnu5498.Text = "5498"
        mnu5498.ToolTipText = resources.GetString("mnu5498.ToolTipText")
        ' 
        ' mnu5498Esa
        ' 
        mnu5498Esa.AutoToolTip = True
        mnu5498Esa.Enabled = False
        mnu5498Esa.Font = New Font("Segoe UI", 9F)
        mnu5498Esa.Name = "mnu5498Esa"
        mnu5498Esa.Size = New Size(131, 22)
        mnu5498Esa.Text = "5498-ESA"
        mnu5498Esa.ToolTipText = resources.GetString("mnu5498Esa.ToolTipText")
        mnu5498Esa.Visible = False
        ' 
        ' mnu5498sa
        ' 
        mnu5498sa.AutoToolTip = True
        mnu5498sa.Enabled = False
        mnu5498sa.Font = New Font("Segoe UI", 9F)
        mnu5498sa.Name = "mnu5498sa"
        mnu5498sa.Size = New Size(131, 22)
        mnu5498sa.Text = "5498-SA"
        mnu5498sa.ToolTipText = resources.GetString("mnu5498sa.ToolTipText")
        mnu5498sa.Visible = False
        ' 
        ' mnuSepTax5
        ' 
        mnuSepTax5.Name = "mnuSepTax5"
        mnuSepTax5.Size = New Size(128, 6)
        ' 
        ' mnu1096
        ' 
        mnu1096.AutoToolTip = True
        mnu1096.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        mnu1096.Name = "mnu1096"
        mnu1096.Size = New Size(131, 22)
        mnu1096.Text = "1096"
        mnu1096.ToolTipText = "Use this form to transmit paper Forms 1097, 1098, " & vbCrLf & "1099, 3921, 3922, 5498, and W-2G to the IRS." & vbCrLf
        ' 
        ' mnuSepTax7
        ' 
        mnuSepTax7.Name = "mnuSepTax7"
        mnuSepTax7.Size = New Size(246, 6)
        ' 
        ' mnuACA
        ' 
        mnuACA.DropDownItems.AddRange(New ToolStripItem() {mnu1095B, mnu1094B, LSLmnuSepTaxACA, mnu1095C, mnu1094C})
        mnuACA.Font = New Font("Segoe UI", 9F)
        mnuACA.Name = "mnuACA"
        mnuACA.Size = New Size(249, 22)
        mnuACA.Text = "Affordable Care Act (ACA) Forms"
        ' 
        ' mnu1095B
        ' 
        mnu1095B.Font = New Font("Segoe UI", 9F)
        mnu1095B.Name = "mnu1095B"
        mnu1095B.Size = New Size(115, 22)
        mnu1095B.Text = "1095-B"
        mnu1095B.ToolTipText = resources.GetString("mnu1095B.ToolTipText")
        ' 
        ' mnu1094B
        ' 
        mnu1094B.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        mnu1094B.Name = "mnu1094B"
        mnu1094B.Size = New Size(115, 22)
        mnu1094B.Text = "1094-B"
        mnu1094B.ToolTipText = "Use this form to transmit paper Form 1095-B to the IRS."
        ' 
        ' LSLmnuSepTaxACA
        ' 
        LSLmnuSepTaxACA.Name = "LSLmnuSepTaxACA"
        LSLmnuSepTaxACA.Size = New Size(112, 6)
        ' 
        ' mnu1095C
        ' 
        mnu1095C.Font = New Font("Segoe UI", 9F)
        mnu1095C.Name = "mnu1095C"
        mnu1095C.Size = New Size(115, 22)
        mnu1095C.Text = "1095-C"
        mnu1095C.ToolTipText = resources.GetString("mnu1095C.ToolTipText")
        ' 
        ' mnu1094C
        ' 
        mnu1094C.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        mnu1094C.Name = "mnu1094C"
        mnu1094C.Size = New Size(115, 22)
        mnu1094C.Text = "1094-C"
        mnu1094C.ToolTipText = "Use this form to transmit paper Form 1095-C to the IRS."
        ' 
        ' acaMnu1095B
        ' 
        acaMnu1095B.AutoToolTip = True
        acaMnu1095B.Name = "acaMnu1095B"
        acaMnu1095B.Size = New Size(249, 22)
        acaMnu1095B.Text = "1095-B"
        acaMnu1095B.ToolTipText = resources.GetString("acaMnu1095B.ToolTipText")
        ' 
        ' acaMnu1094B
        ' 
        acaMnu1094B.AutoToolTip = True
        acaMnu1094B.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        acaMnu1094B.Name = "acaMnu1094B"
        acaMnu1094B.Size = New Size(249, 22)
        acaMnu1094B.Text = "1094-B"
        acaMnu1094B.ToolTipText = "Use this form to transmit paper Form 1095-B to the IRS."
        ' 
        ' ToolStripSeparatorACA
        ' 
        ToolStripSeparatorACA.Name = "ToolStripSeparatorACA"
        ToolStripSeparatorACA.Size = New Size(246, 6)
        ' 
        ' acaMnu1095C
        ' 
        acaMnu1095C.AutoToolTip = True
        acaMnu1095C.Name = "acaMnu1095C"
        acaMnu1095C.Size = New Size(249, 22)
        acaMnu1095C.Text = "1095-C"
        acaMnu1095C.ToolTipText = resources.GetString("acaMnu1095C.ToolTipText")
        ' 
        ' acaMnu1094C
        ' 
        acaMnu1094C.AutoToolTip = True
        acaMnu1094C.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        acaMnu1094C.Name = "acaMnu1094C"
        acaMnu1094C.Size = New Size(249, 22)
        acaMnu1094C.Text = "1094-C"
        acaMnu1094C.ToolTipText = "Use this form to transmit paper Form 1095-C to the IRS."
        ' 
        ' mnuPrint
        ' 
        mnuPrint.DropDownItems.AddRange(New ToolStripItem() {mnuTaxPrint})
        mnuPrint.MergeAction = MergeAction.Remove
        mnuPrint.Name = "mnuPrint"
        mnuPrint.Size = New Size(80, 20)
        mnuPrint.Text = "Print Forms"
        ' 
        ' mnuTaxPrint
        ' 
        mnuTaxPrint.Name = "mnuTaxPrint"
        mnuTaxPrint.Size = New Size(155, 22)
        mnuTaxPrint.Text = "Print Tax Forms"
        ' 
        ' mnuCalvitro
        ' 
        mnuCalvitro.DropDownItems.AddRange(New ToolStripItem() {mnuCalvitroAccount, mnuElectronicFiling, mnuCalvitroProgress, mnuEfiledStatus, mnuCalvitroSite, mnuCalvitroSettings, mnuBenefit})
        mnuCalvitro.MergeAction = MergeAction.Remove
        mnuCalvitro.Name = "mnuCalvitro"
        mnuCalvitro.Size = New Size(48, 20)
        mnuCalvitro.Text = "E-File"
        ' 
        ' mnuCalvitroAccount
        ' 
        mnuCalvitroAccount.Name = "mnuCalvitroAccount"
        mnuCalvitroAccount.Size = New Size(229, 22)
        mnuCalvitroAccount.Text = "Create an E-file Account"
        ' 
        ' mnuElectronicFiling
        ' 
        mnuElectronicFiling.Name = "mnuElectronicFiling"
        mnuElectronicFiling.Size = New Size(229, 22)
        mnuElectronicFiling.Text = "E-file My Forms"
        ' 
        ' mnuCalvitroProgress
        ' 
        mnuCalvitroProgress.Name = "mnuCalvitroProgress"
        mnuCalvitroProgress.Size = New Size(229, 22)
        mnuCalvitroProgress.Text = "Submit Forms In Progress"
        ' 
        ' mnuEfiledStatus
        ' 
        mnuEfiledStatus.Name = "mnuEfiledStatus"
        mnuEfiledStatus.Size = New Size(229, 22)
        mnuEfiledStatus.Text = "Check Status of E-filed Forms"
        ' 
        ' mnuCalvitroSite
        ' 
        mnuCalvitroSite.Name = "mnuCalvitroSite"
        mnuCalvitroSite.Size = New Size(229, 22)
        mnuCalvitroSite.Text = "Dashboard (Main Page)"
        ' 
        ' mnuCalvitroSettings
        ' 
        mnuCalvitroSettings.Name = "mnuCalvitroSettings"
        mnuCalvitroSettings.Size = New Size(229, 22)
        mnuCalvitroSettings.Text = "E-file Account Settings"
        ' 
        ' mnuBenefit
        ' 
        mnuBenefit.Name = "mnuBenefit"
        mnuBenefit.Size = New Size(229, 22)
        mnuBenefit.Text = "Benefits of E-file"
        ' 
        ' mnuReports
        ' 
        mnuReports.DropDownItems.AddRange(New ToolStripItem() {mnuMaster, mnuRecipients, mnuPayerRecipients, mnuSummary, mnuTotals})
        mnuReports.MergeAction = MergeAction.Remove
        mnuReports.Name = "mnuReports"
        mnuReports.Size = New Size(59, 20)
        mnuReports.Text = "Reports"
        ' 
        ' mnuMaster
        ' 
        mnuMaster.Name = "mnuMaster"
        mnuMaster.Size = New Size(201, 22)
        mnuMaster.Text = "List of Payers Report"
        ' 
        ' mnuRecipients
        ' 
        mnuRecipients.Name = "mnuRecipients"
        mnuRecipients.Size = New Size(201, 22)
        mnuRecipients.Text = "List of Recipients Report"
        ' 
        ' mnuPayerRecipients
        ' 
        mnuPayerRecipients.Name = "mnuPayerRecipients"
        mnuPayerRecipients.Size = New Size(201, 22)
        mnuPayerRecipients.Text = "Payer/Recipient Report"
        ' 
        ' mnuSummary
        ' 
        mnuSummary.Name = "mnuSummary"
        mnuSummary.Size = New Size(201, 22)
        mnuSummary.Text = "Summary Report"
        ' 
        ' mnuTotals
        ' 
        mnuTotals.Name = "mnuTotals"
        mnuTotals.Size = New Size(201, 22)
        mnuTotals.Text = "Totals Report"
        ' 
        ' mnuMaintenance
        ' 
        mnuMaintenance.DropDownItems.AddRange(New ToolStripItem() {mnuBakRes, mnuDivider1, mnuImportLastYear, mnuImportCurrentYear, mnuDivider2, mnuTaxPrinter, mnuExportPayerList, mnuDivider3, mnuUpdate, mnuDivider4, mnuRegister, mnuDivider5, mnuUpgradeToXL})
        mnuMaintenance.MergeAction = MergeAction.Remove
        mnuMaintenance.Name = "mnuMaintenance"
        mnuMaintenance.Size = New Size(58, 20)
        mnuMaintenance.Text = "&Utilities"
        ' 
        ' mnuBakRes
        ' 
        mnuBakRes.Name = "mnuBakRes"
        mnuBakRes.Size = New Size(287, 22)
        mnuBakRes.Text = "Backup/Restore Database"
        ' 
        ' mnuDivider1
        ' 
        mnuDivider1.Name = "mnuDivider1"
        mnuDivider1.Size = New Size(284, 6)
        ' 
        ' mnuImportLastYear
        ' 
        mnuImportLastYear.Name = "mnuImportLastYear"
        mnuImportLastYear.Size = New Size(287, 22)
        mnuImportLastYear.Text = "Import Prior Year Payer && Recipient Data"
        ' 
        ' mnuImportCurrentYear
        ' 
        mnuImportCurrentYear.Name = "mnuImportCurrentYear"
        mnuImportCurrentYear.Size = New Size(287, 22)
        mnuImportCurrentYear.Text = "Import Current Year Tax Forms"
        ' 
        ' mnuDivider2
        ' 
        mnuDivider2.Name = "mnuDivider2"
        mnuDivider2.Size = New Size(284, 6)
        mnuDivider2.Visible = False
        ' 
        ' mnuTaxPrinter
        ' 
        mnuTaxPrinter.Enabled = False
        mnuTaxPrinter.Name = "mnuTaxPrinter"
        mnuTaxPrinter.Size = New Size(287, 22)
        mnuTaxPrinter.Text = "Printer Setup for LaserLink Program"
        mnuTaxPrinter.Visible = False
        ' 
        ' mnuExportPayerList
        ' 
        mnuExportPayerList.Enabled = False
        mnuExportPayerList.Name = "mnuExportPayerList"
        mnuExportPayerList.Size = New Size(287, 22)
        mnuExportPayerList.Text = "Export Payers && Recipients to E-file Site"
        mnuExportPayerList.Visible = False
        ' 
        ' mnuDivider3
        ' 
        mnuDivider3.Name = "mnuDivider3"
        mnuDivider3.Size = New Size(284, 6)
        ' 
        ' mnuUpdate
        ' 
        mnuUpdate.Name = "mnuUpdate"
        mnuUpdate.Size = New Size(287, 22)
        mnuUpdate.Text = "Check For Updates"
        ' 
        ' mnuDivider4
        ' 
        mnuDivider4.Name = "mnuDivider4"
        mnuDivider4.Size = New Size(284, 6)
        ' 
        ' mnuRegister
        ' 
        mnuRegister.Name = "mnuRegister"
        mnuRegister.Size = New Size(287, 22)
        mnuRegister.Text = "Register Your Software"
        ' 
        ' mnuDivider5
        ' 
        mnuDivider5.Name = "mnuDivider5"
        mnuDivider5.Size = New Size(284, 6)
        mnuDivider5.Visible = False
        ' 
        ' mnuUpgradeToXL
        ' 
        mnuUpgradeToXL.Enabled = False
        mnuUpgradeToXL.Name = "mnuUpgradeToXL"
        mnuUpgradeToXL.Size = New Size(287, 22)
        mnuUpgradeToXL.Text = "Upgrade to XL Version"
        mnuUpgradeToXL.ToolTipText = "LaserLink XL users receive unlimited free e-file."
        mnuUpgradeToXL.Visible = False
        ' 
        ' mnuHelp
        ' 
        mnuHelp.DropDownItems.AddRange(New ToolStripItem() {mnuUserGuide, mnuTutorial, mnuVideo, mnuOnlineHelp, ToolStripSeparator8, mnuInstructions, mnuDeadlines, mnuRequest, ToolStripSeparator9, mnuAboutCalvitroAcct, mnuAboutTaxSoftware})
        mnuHelp.MergeAction = MergeAction.Remove
        mnuHelp.Name = "mnuHelp"
        mnuHelp.Size = New Size(44, 20)
        mnuHelp.Text = "Help"
        ' 
        ' mnuUserGuide
        ' 
        mnuUserGuide.Name = "mnuUserGuide"
        mnuUserGuide.Size = New Size(213, 22)
        mnuUserGuide.Text = "LaserLink User Guide"
        ' 
        ' mnuTutorial
        ' 
        mnuTutorial.Name = "mnuTutorial"
        mnuTutorial.Size = New Size(213, 22)
        mnuTutorial.Text = "On-Screen Instructions"
        ' 
        ' mnuVideo
        ' 
        mnuVideo.Name = "mnuVideo"
        mnuVideo.Size = New Size(213, 22)
        mnuVideo.Text = "How-To Video"
        ' 
        ' mnuOnlineHelp
        ' 
        mnuOnlineHelp.Name = "mnuOnlineHelp"
        mnuOnlineHelp.Size = New Size(213, 22)
        mnuOnlineHelp.Text = "Online Help"
        ' 
        ' ToolStripSeparator8
        ' 
        ToolStripSeparator8.Name = "ToolStripSeparator8"
        ToolStripSeparator8.Size = New Size(210, 6)
        ' 
        ' mnuInstructions
        ' 
        mnuInstructions.Name = "mnuInstructions"
        mnuInstructions.Size = New Size(213, 22)
        mnuInstructions.Text = "Tax Form Instructions"
        ' 
        ' mnuDeadlines
        ' 
        mnuDeadlines.Name = "mnuDeadlines"
        mnuDeadlines.Size = New Size(213, 22)
        mnuDeadlines.Text = "Important Filing Deadlines"
        ' 
        ' mnuRequest
        ' 
        mnuRequest.Name = "mnuRequest"
        mnuRequest.Size = New Size(213, 22)
        mnuRequest.Text = "Request for Extension"
        ' 
        ' ToolStripSeparator9
        ' 
        ToolStripSeparator9.Name = "ToolStripSeparator9"
        ToolStripSeparator9.Size = New Size(210, 6)
        ' 
        ' mnuAboutCalvitroAcct
        ' 
        mnuAboutCalvitroAcct.Name = "mnuAboutCalvitroAcct"
        mnuAboutCalvitroAcct.Size = New Size(213, 22)
        mnuAboutCalvitroAcct.Text = "Your E-file Account"
        ' 
        ' mnuAboutTaxSoftware
        ' 
        mnuAboutTaxSoftware.Name = "mnuAboutTaxSoftware"
        mnuAboutTaxSoftware.Size = New Size(213, 22)
        mnuAboutTaxSoftware.Text = "About This Program"
        ' 
        ' mnuPopup1
        ' 
        mnuPopup1.ImageScalingSize = New Size(20, 20)
        mnuPopup1.Items.AddRange(New ToolStripItem() {ToolStripMenuItemEmp, ToolStripMenuItemNonEmp, ToolStripMenuItemACA})
        mnuPopup1.Name = "mnuPopup1"
        mnuPopup1.Size = New Size(256, 70)
        ' 
        ' ToolStripMenuItemEmp
        ' 
        ToolStripMenuItemEmp.DropDownItems.AddRange(New ToolStripItem() {popupW2, popupW3, ToolStripSeparator6, popupW2c, popupW3c})
        ToolStripMenuItemEmp.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        ToolStripMenuItemEmp.Name = "ToolStripMenuItemEmp"
        ToolStripMenuItemEmp.Size = New Size(255, 22)
        ToolStripMenuItemEmp.Text = "Employee Forms"
        ' 
        ' popupW2
        ' 
        popupW2.Font = New Font("Segoe UI", 9F)
        popupW2.Name = "popupW2"
        popupW2.Size = New Size(105, 22)
        popupW2.Text = "W-2"
        popupW2.ToolTipText = resources.GetString("popupW2.ToolTipText")
        ' 
        ' popupW3
        ' 
        popupW3.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        popupW3.Name = "popupW3"
        popupW3.Size = New Size(105, 22)
        popupW3.Text = "W-3"
        popupW3.ToolTipText = "Anyone required to file Form W-2 must file Form W-3 to transmit Copy A of Forms W-2. " & vbCrLf & "Make a copy of Form W-3; keep it and Copy D (For Employer) " & vbCrLf & "of Forms W-2 with your records for 4 years."
        ' 
        ' ToolStripSeparator6
        ' 
        ToolStripSeparator6.Name = "ToolStripSeparator6"
        ToolStripSeparator6.Size = New Size(102, 6)
        ' 
        ' popupW2c
        ' 
        popupW2c.Font = New Font("Segoe UI", 9F)
        popupW2c.Name = "popupW2c"
        popupW2c.Size = New Size(105, 22)
        popupW2c.Text = "W-2C"
        popupW2c.ToolTipText = "This is a corrected Form W-2, Wage and Tax Statement," & vbCrLf & "(or Form W-2AS, W-2CM, W-2GU, W-2VI or W-2c) for the tax year shown in box c.  " & vbCrLf & vbCrLf & "This form can't be e-filed through the software."
        ' 
        ' popupW3c
        ' 
        popupW3c.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        popupW3c.Name = "popupW3c"
        popupW3c.Size = New Size(105, 22)
        popupW3c.Text = "W-3C"
        popupW3c.ToolTipText = resources.GetString("popupW3c.ToolTipText")
        ' 
        ' ToolStripMenuItemNonEmp
        ' 
        ToolStripMenuItemNonEmp.DropDownItems.AddRange(New ToolStripItem() {popup1098, popup1098E, popup1098T, ToolStripSeparator1, popup1099A, popup1099B, popup1099C, popup1099Cap, popup1099Div, popup1099G, popup1099Int, popup1099Ltc, popup1099Misc, popup1099Nec, popup1099Oid, popup1099Patr, popup1099Q, popup1099R, popup1099S, popup1099Sa, ToolStripSeparator2, popupW2g, ToolStripSeparator3, popup3921, popup3922, ToolStripSeparator4, popup5498, popup5498Esa, popup5498Sa, ToolStripSeparator5, popup1096})
        ToolStripMenuItemNonEmp.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        ToolStripMenuItemNonEmp.Name = "ToolStripMenuItemNonEmp"
        ToolStripMenuItemNonEmp.Size = New Size(255, 22)
        ToolStripMenuItemNonEmp.Text = "Nonemployee Forms"
        ' 
        ' popup1098
        ' 
        popup1098.Font = New Font("Segoe UI", 9F)
        popup1098.Name = "popup1098"
        popup1098.Size = New Size(131, 22)
        popup1098.Text = "1098"
        popup1098.ToolTipText = resources.GetString("popup1098.ToolTipText")
        ' 
        ' popup1098E
        ' 
        popup1098E.Font = New Font("Segoe UI", 9F)
        popup1098E.Name = "popup1098E"
        popup1098E.Size = New Size(131, 22)
        popup1098E.Text = "1098-E"
        popup1098E.ToolTipText = resources.GetString("popup1098E.ToolTipText")
        ' 
        ' popup1098T
        ' 
        popup1098T.Font = New Font("Segoe UI", 9F)
        popup1098T.Name = "popup1098T"
        popup1098T.Size = New Size(131, 22)
        popup1098T.Text = "1098-T"
        popup1098T.ToolTipText = resources.GetString("popup1098T.ToolTipText")
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(128, 6)
        ' 
        ' popup1099A
        ' 
        popup1099A.Font = New Font("Segoe UI", 9F)
        popup1099A.Name = "popup1099A"
        popup1099A.Size = New Size(131, 22)
        popup1099A.Text = "1099-A"
        popup1099A.ToolTipText = resources.GetString("popup1099A.ToolTipText")
        ' 
        ' popup1099B
        ' 
        popup1099B.Font = New Font("Segoe UI", 9F)
        popup1099B.Name = "popup1099B"
        popup1099B.Size = New Size(131, 22)
        popup1099B.Text = "1099-B"
        popup1099B.ToolTipText = resources.GetString("popup1099B.ToolTipText")
        ' 
        ' popup1099C
        ' 
        popup1099C.Font = New Font("Segoe UI", 9F)
        popup1099C.Name = "popup1099C"
        popup1099C.Size = New Size(131, 22)
        popup1099C.Text = "1099-C"
        popup1099C.ToolTipText = resources.GetString("popup1099C.ToolTipText")
        ' 
        ' popup1099Cap
        ' 
        popup1099Cap.Enabled = False
        popup1099Cap.Font = New Font("Segoe UI", 9F)
        popup1099Cap.Name = "popup1099Cap"
        popup1099Cap.Size = New Size(131, 22)
        popup1099Cap.Text = "1099-CAP"
        popup1099Cap.ToolTipText = resources.GetString("popup1099Cap.ToolTipText")
        popup1099Cap.Visible = False
        ' 
        ' popup1099Div
        ' 
        popup1099Div.Font = New Font("Segoe UI", 9F)
        popup1099Div.Name = "popup1099Div"
        popup1099Div.Size = New Size(131, 22)
        popup1099Div.Text = "1099-DIV"
        popup1099Div.ToolTipText = resources.GetString("popup1099Div.ToolTipText")
        ' 
        ' popup1099G
        ' 
        popup1099G.Font = New Font("Segoe UI", 9F)
        popup1099G.Name = "popup1099G"
        popup1099G.Size = New Size(131, 22)
        popup1099G.Text = "1099-G"
        popup1099G.ToolTipText = resources.GetString("popup1099G.ToolTipText")
        ' 
        ' popup1099Int
        ' 
        popup1099Int.Font = New Font("Segoe UI", 9F)
        popup1099Int.Name = "popup1099Int"
        popup1099Int.Size = New Size(131, 22)
        popup1099Int.Text = "1099-INT"
        popup1099Int.ToolTipText = "Use Form 1099-INT, Interest Income, " & vbCrLf & "to report interest paid to each person to " & vbCrLf & "whom you have paid at least $10 of interest " & vbCrLf & "during the year. " & vbCrLf & vbCrLf & "This form can be e-filed through the software." & vbCrLf
        ' 
        ' popup1099Ltc
        ' 
        popup1099Ltc.Enabled = False
        popup1099Ltc.Font = New Font("Segoe UI", 9F)
        popup1099Ltc.Name = "popup1099Ltc"
        popup1099Ltc.Size = New Size(131, 22)
        popup1099Ltc.Text = "1099-LTC"
        popup1099Ltc.ToolTipText = "Use Form 1099-LTC, Long-Term Care and Accelerated Death Benefits," & vbCrLf & "if you pay any long-term care benefits." & vbCrLf & " " & vbCrLf & "This form can't be e-filed through the software." & vbCrLf
        popup1099Ltc.Visible = False
        ' 
        ' popup1099Misc
        ' 
        popup1099Misc.Font = New Font("Segoe UI", 9F)
        popup1099Misc.Name = "popup1099Misc"
        popup1099Misc.Size = New Size(131, 22)
        popup1099Misc.Text = "1099-MISC"
        popup1099Misc.ToolTipText = resources.GetString("popup1099Misc.ToolTipText")
        ' 
        ' popup1099Nec
        ' 
        popup1099Nec.Font = New Font("Segoe UI", 9F)
        popup1099Nec.Name = "popup1099Nec"
        popup1099Nec.Size = New Size(131, 22)
        popup1099Nec.Text = "1099-NEC"
        popup1099Nec.ToolTipText = resources.GetString("popup1099Nec.ToolTipText")
        ' 
        ' popup1099Oid
        ' 
        popup1099Oid.Enabled = False
        popup1099Oid.Font = New Font("Segoe UI", 9F)
        popup1099Oid.Name = "popup1099Oid"
        popup1099Oid.Size = New Size(131, 22)
        popup1099Oid.Text = "1099-OID"
        popup1099Oid.ToolTipText = resources.GetString("popup1099Oid.ToolTipText")
        popup1099Oid.Visible = False
        ' 
        ' popup1099Patr
        ' 
        popup1099Patr.Font = New Font("Segoe UI", 9F)
        popup1099Patr.Name = "popup1099Patr"
        popup1099Patr.Size = New Size(131, 22)
        popup1099Patr.Text = "1099-PATR"
        popup1099Patr.ToolTipText = resources.GetString("popup1099Patr.ToolTipText")
        ' 
        ' popup1099Q
        ' 
        popup1099Q.Enabled = False
        popup1099Q.Font = New Font("Segoe UI", 9F)
        popup1099Q.Name = "popup1099Q"
        popup1099Q.Size = New Size(131, 22)
        popup1099Q.Text = "1099-Q"
        popup1099Q.ToolTipText = resources.GetString("popup1099Q.ToolTipText")
        popup1099Q.Visible = False
        ' 
        ' popup1099R
        ' 
        popup1099R.Font = New Font("Segoe UI", 9F)
        popup1099R.Name = "popup1099R"
        popup1099R.Size = New Size(131, 22)
        popup1099R.Text = "1099-R"
        popup1099R.ToolTipText = resources.GetString("popup1099R.ToolTipText")
        ' 
        ' popup1099S
        ' 
        popup1099S.Font = New Font("Segoe UI", 9F)
        popup1099S.Name = "popup1099S"
        popup1099S.Size = New Size(131, 22)
        popup1099S.Text = "1099-S"
        popup1099S.ToolTipText = resources.GetString("popup1099S.ToolTipText")
        ' 
        ' popup1099Sa
        ' 
        popup1099Sa.Enabled = False
        popup1099Sa.Font = New Font("Segoe UI", 9F)
        popup1099Sa.Name = "popup1099Sa"
        popup1099Sa.Size = New Size(131, 22)
        popup1099Sa.Text = "1099-SA"
        popup1099Sa.ToolTipText = resources.GetString("popup1099Sa.ToolTipText")
        popup1099Sa.Visible = False
        ' 
        ' ToolStripSeparator2
        ' 
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Size(128, 6)
        ' 
        ' popupW2g
        ' 
        popupW2g.Font = New Font("Segoe UI", 9F)
        popupW2g.Name = "popupW2g"
        popupW2g.Size = New Size(131, 22)
        popupW2g.Text = "W-2G"
        popupW2g.ToolTipText = resources.GetString("popupW2g.ToolTipText")
        ' 
        ' ToolStripSeparator3
        ' 
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        ToolStripSeparator3.Size = New Size(128, 6)
        ' 
        ' popup3921
        ' 
        popup3921.Enabled = False
        popup3921.Font = New Font("Segoe UI", 9F)
        popup3921.Name = "popup3921"
        popup3921.Size = New Size(131, 22)
        popup3921.Text = "3921"
        popup3921.ToolTipText = resources.GetString("popup3921.ToolTipText")
        popup3921.Visible = False
        ' 
        ' popup3922
        ' 
        popup3922.Enabled = False
        popup3922.Font = New Font("Segoe UI", 9F)
        popup3922.Name = "popup3922"
        popup3922.Size = New Size(131, 22)
        popup3922.Text = "3922"
        popup3922.ToolTipText = resources.GetString("popup3922.ToolTipText")
        popup3922.Visible = False
        ' 
        ' ToolStripSeparator4
        ' 
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        ToolStripSeparator4.Size = New Size(128, 6)
        ToolStripSeparator4.Visible = False
        ' 
        ' popup5498
        ' 
        popup5498.Font = New Font("Segoe UI", 9F)
        popup5498.Name = "popup5498"
        popup5498.Size = New Size(131, 22)
        popup5498.Text = "5498"
        popup5498.ToolTipText = resources.GetString("popup5498.ToolTipText")
        ' 
        ' popup5498Esa
        ' 
        popup5498Esa.Enabled = False
        popup5498Esa.Font = New Font("Segoe UI", 9F)
        popup5498Esa.Name = "popup5498Esa"
        popup5498Esa.ShowShortcutKeys = False
        popup5498Esa.Size = New Size(131, 22)
        popup5498Esa.Text = "5498-ESA"
        popup5498Esa.ToolTipText = resources.GetString("popup5498Esa.ToolTipText")
        popup5498Esa.Visible = False
        ' 
        ' popup5498Sa
        ' 
        popup5498Sa.Enabled = False
        popup5498Sa.Font = New Font("Segoe UI", 9F)
        popup5498Sa.Name = "popup5498Sa"
        popup5498Sa.Size = New Size(131, 22)
        popup5498Sa.Text = "5498-SA"
        popup5498Sa.ToolTipText = resources.GetString("popup5498Sa.ToolTipText")
        popup5498Sa.Visible = False
        ' 
        ' ToolStripSeparator5
        ' 
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ToolStripSeparator5.Size = New Size(128, 6)
        ' 
        ' popup1096
        ' 
        popup1096.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        popup1096.Name = "popup1096"
        popup1096.Size = New Size(131, 22)
        popup1096.Text = "1096"
        popup1096.ToolTipText = "Use this form to transmit paper Forms 1097, 1098, " & vbCrLf & "1099, 3921, 3922, 5498, and W-2G to the IRS." & vbCrLf
        ' 
        ' ToolStripMenuItemACA
        ' 
        ToolStripMenuItemACA.DropDownItems.AddRange(New ToolStripItem() {popup1095B, popup1094B, ToolStripSeparator7, popup1095C, popup1094C})
        ToolStripMenuItemACA.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        ToolStripMenuItemACA.Name = "ToolStripMenuItemACA"
        ToolStripMenuItemACA.Size = New Size(255, 22)
        ToolStripMenuItemACA.Text = "Affordable Care Act (ACA) Forms"
        ' 
        ' popup1095B
        ' 
        popup1095B.Font = New Font("Segoe UI", 9F)
        popup1095B.Name = "popup1095B"
        popup1095B.Size = New Size(115, 22)
        popup1095B.Text = "1095-B"
        popup1095B.ToolTipText = resources.GetString("popup1095B.ToolTipText")
        ' 
        ' popup1094B
        ' 
        popup1094B.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        popup1094B.Name = "popup1094B"
        popup1094B.Size = New Size(115, 22)
        popup1094B.Text = "1094-B"
        popup1094B.ToolTipText = "Use this form to transmit paper form 1095-B to the IRS."
        ' 
        ' ToolStripSeparator7
        ' 
        ToolStripSeparator7.Name = "ToolStripSeparator7"
        ToolStripSeparator7.Size = New Size(112, 6)
        ' 
        ' popup1095C
        ' 
        popup1095C.Font = New Font("Segoe UI", 9F)
        popup1095C.Name = "popup1095C"
        popup1095C.Size = New Size(115, 22)
        popup1095C.Text = "1095-C"
        popup1095C.ToolTipText = resources.GetString("popup1095C.ToolTipText")
        ' 
        ' popup1094C
        ' 
        popup1094C.Font = New Font("Segoe UI", 9F, FontStyle.Bold)
        popup1094C.Name = "popup1094C"
        popup1094C.Size = New Size(115, 22)
        popup1094C.Text = "1094-C"
        popup1094C.ToolTipText = "Use this form to transmit paper form 1095-C to the IRS."
        ' 
        ' picQuickHelp
        ' 
        picQuickHelp.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        picQuickHelp.BackColor = Color.Transparent
        picQuickHelp.Image = CType(resources.GetObject("picQuickHelp.Image"), Image)
        picQuickHelp.Location = New Point(6, 520)
        picQuickHelp.Name = "picQuickHelp"
        picQuickHelp.Size = New Size(120, 40)
        picQuickHelp.SizeMode = PictureBoxSizeMode.StretchImage
        picQuickHelp.TabIndex = 16
        picQuickHelp.TabStop = False
        ' 
        ' MdiHost
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        BackgroundImageLayout = ImageLayout.Stretch
        ClientSize = New Size(1060, 567)
        ContextMenuStrip = mnuPopup1
        Controls.Add(MainMenuStrip1)
        Controls.Add(picQuickHelp)
        Font = New Font("Arial", 9F)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        IsMdiContainer = True
        Name = "MdiHost"
        RightToLeft = RightToLeft.No
        TransparencyKey = Color.White
        WindowState = FormWindowState.Maximized
        MainMenuStrip1.ResumeLayout(False)
        MainMenuStrip1.PerformLayout()
        mnuPopup1.ResumeLayout(False)
        CType(picQuickHelp, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
