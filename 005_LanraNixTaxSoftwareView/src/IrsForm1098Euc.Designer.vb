<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IrsForm1098Euc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Label20 = New Windows.Forms.Label()
        txtFilerPhone = New Windows.Forms.TextBox()
        Panel10 = New Windows.Forms.Panel()
        txtFederalNum = New Windows.Forms.TextBox()
        Label33 = New Windows.Forms.Label()
        txtFilerAddressLine2 = New Windows.Forms.TextBox()
        txtFilerAddressCityStateZip = New Windows.Forms.TextBox()
        Panel16 = New Windows.Forms.Panel()
        txtRecipientAddressLine1 = New Windows.Forms.TextBox()
        txtRecipientAddressLine2 = New Windows.Forms.TextBox()
        Label56 = New Windows.Forms.Label()
        Label6 = New Windows.Forms.Label()
        chkIsVoid = New Windows.Forms.CheckBox()
        Panel24 = New Windows.Forms.Panel()
        Label22 = New Windows.Forms.Label()
        Label1 = New Windows.Forms.Label()
        lblFormYear = New Windows.Forms.Label()
        Label19 = New Windows.Forms.Label()
        Panel3 = New Windows.Forms.Panel()
        Label41 = New Windows.Forms.Label()
        txtRecipientAddressCityStateZip = New Windows.Forms.TextBox()
        txtFilerName = New Windows.Forms.TextBox()
        txtFilerAddressLine1 = New Windows.Forms.TextBox()
        Panel6 = New Windows.Forms.Panel()
        txtAccountNumber = New Windows.Forms.TextBox()
        Label38 = New Windows.Forms.Label()
        Panel9 = New Windows.Forms.Panel()
        txtTaxpayerNo = New Windows.Forms.TextBox()
        Label26 = New Windows.Forms.Label()
        Label24 = New Windows.Forms.Label()
        Panel11 = New Windows.Forms.Panel()
        Label12 = New Windows.Forms.Label()
        txtAmtLoanInterest = New Windows.Forms.TextBox()
        Label32 = New Windows.Forms.Label()
        Label17 = New Windows.Forms.Label()
        txtRecipientNameSuffix = New Windows.Forms.TextBox()
        Label43 = New Windows.Forms.Label()
        txtRecipientNameLast = New Windows.Forms.TextBox()
        txtRecipientNameMiddleInitial = New Windows.Forms.TextBox()
        chkIsFeeIncluded = New Windows.Forms.CheckBox()
        Label5 = New Windows.Forms.Label()
        Panel19 = New Windows.Forms.Panel()
        txtRecipientNameFirst = New Windows.Forms.TextBox()
        lblInstruction = New Windows.Forms.Label()
        Panel5 = New Windows.Forms.Panel()
        chkIsCorrected = New Windows.Forms.CheckBox()
        lbNotice = New Windows.Forms.Label()
        Panel2 = New Windows.Forms.Panel()
        Label2 = New Windows.Forms.Label()
        Label3 = New Windows.Forms.Label()
        Label4 = New Windows.Forms.Label()
        Label8 = New Windows.Forms.Label()
        Label37 = New Windows.Forms.Label()
        Panel1 = New Windows.Forms.Panel()
        Label36 = New Windows.Forms.Label()
        Panel12 = New Windows.Forms.Panel()
        Panel7 = New Windows.Forms.Panel()
        Panel10.SuspendLayout()
        Panel16.SuspendLayout()
        Panel24.SuspendLayout()
        Panel3.SuspendLayout()
        Panel6.SuspendLayout()
        Panel9.SuspendLayout()
        Panel11.SuspendLayout()
        Panel5.SuspendLayout()
        Panel2.SuspendLayout()
        Panel1.SuspendLayout()
        Panel12.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label20
        ' 
        Label20.BackColor = Drawing.Color.Transparent
        Label20.Font = New Drawing.Font("Arial", 7.8F)
        Label20.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label20.Location = New Drawing.Point(20, 2)
        Label20.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.RightToLeft = Windows.Forms.RightToLeft.No
        Label20.Size = New Drawing.Size(228, 45)
        Label20.TabIndex = 379
        Label20.Text = "Check if box 1 does not include loan origination fees and/or capitalized interest, and the loan was made before September 1, 2004  .   .   .   .   .   .   .   .   .   .   .   ."
        ' 
        ' txtFilerPhone
        ' 
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = Drawing.Color.White
        txtFilerPhone.BorderStyle = Windows.Forms.BorderStyle.None
        txtFilerPhone.Cursor = Windows.Forms.Cursors.IBeam
        txtFilerPhone.Font = New Drawing.Font("Courier New", 9F)
        txtFilerPhone.ForeColor = Drawing.SystemColors.WindowText
        txtFilerPhone.Location = New Drawing.Point(4, 112)
        txtFilerPhone.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = Windows.Forms.RightToLeft.No
        txtFilerPhone.Size = New Drawing.Size(309, 14)
        txtFilerPhone.TabIndex = 347
        txtFilerPhone.TabStop = False
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = Drawing.Color.Transparent
        Panel10.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(txtFederalNum)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New Drawing.Point(169, 166)
        Panel10.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel10.Name = "Panel10"
        Panel10.Size = New Drawing.Size(160, 39)
        Panel10.TabIndex = 686
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = Drawing.Color.White
        txtFederalNum.BorderStyle = Windows.Forms.BorderStyle.None
        txtFederalNum.Cursor = Windows.Forms.Cursors.IBeam
        txtFederalNum.Font = New Drawing.Font("Courier New", 9F, Drawing.FontStyle.Bold)
        txtFederalNum.ForeColor = Drawing.SystemColors.WindowText
        txtFederalNum.Location = New Drawing.Point(10, 19)
        txtFederalNum.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtFederalNum.MaxLength = 13
        txtFederalNum.Name = "txtFederalNum"
        txtFederalNum.RightToLeft = Windows.Forms.RightToLeft.No
        txtFederalNum.Size = New Drawing.Size(129, 14)
        txtFederalNum.TabIndex = 463
        txtFederalNum.TabStop = False
        txtFederalNum.TextAlign = Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label33
        ' 
        Label33.AutoSize = True
        Label33.BackColor = Drawing.Color.Transparent
        Label33.Font = New Drawing.Font("Arial", 7.8F)
        Label33.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label33.Location = New Drawing.Point(3, 2)
        Label33.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.RightToLeft = Windows.Forms.RightToLeft.No
        Label33.Size = New Drawing.Size(97, 14)
        Label33.TabIndex = 461
        Label33.Text = "BORROWER’S TIN "
        ' 
        ' txtFilerAddressLine2
        ' 
        txtFilerAddressLine2.AcceptsReturn = True
        txtFilerAddressLine2.BackColor = Drawing.Color.White
        txtFilerAddressLine2.BorderStyle = Windows.Forms.BorderStyle.None
        txtFilerAddressLine2.Cursor = Windows.Forms.Cursors.IBeam
        txtFilerAddressLine2.Font = New Drawing.Font("Courier New", 9F)
        txtFilerAddressLine2.ForeColor = Drawing.SystemColors.WindowText
        txtFilerAddressLine2.Location = New Drawing.Point(4, 76)
        txtFilerAddressLine2.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = Windows.Forms.RightToLeft.No
        txtFilerAddressLine2.Size = New Drawing.Size(309, 14)
        txtFilerAddressLine2.TabIndex = 345
        txtFilerAddressLine2.TabStop = False
        ' 
        ' txtFilerAddressCityStateZip
        ' 
        txtFilerAddressCityStateZip.AcceptsReturn = True
        txtFilerAddressCityStateZip.BackColor = Drawing.Color.White
        txtFilerAddressCityStateZip.BorderStyle = Windows.Forms.BorderStyle.None
        txtFilerAddressCityStateZip.Cursor = Windows.Forms.Cursors.IBeam
        txtFilerAddressCityStateZip.Font = New Drawing.Font("Courier New", 9F)
        txtFilerAddressCityStateZip.ForeColor = Drawing.SystemColors.WindowText
        txtFilerAddressCityStateZip.Location = New Drawing.Point(4, 94)
        txtFilerAddressCityStateZip.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = Windows.Forms.RightToLeft.No
        txtFilerAddressCityStateZip.Size = New Drawing.Size(309, 14)
        txtFilerAddressCityStateZip.TabIndex = 346
        txtFilerAddressCityStateZip.TabStop = False
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = Drawing.Color.Transparent
        Panel16.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(Label56)
        Panel16.Location = New Drawing.Point(4, 243)
        Panel16.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel16.Name = "Panel16"
        Panel16.Size = New Drawing.Size(325, 54)
        Panel16.TabIndex = 687
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = Drawing.Color.White
        txtRecipientAddressLine1.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientAddressLine1.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine1.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientAddressLine1.Location = New Drawing.Point(4, 19)
        txtRecipientAddressLine1.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientAddressLine1.Size = New Drawing.Size(309, 14)
        txtRecipientAddressLine1.TabIndex = 485
        txtRecipientAddressLine1.TabStop = False
        ' 
        ' txtRecipientAddressLine2
        ' 
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = Drawing.Color.White
        txtRecipientAddressLine2.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientAddressLine2.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine2.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientAddressLine2.Location = New Drawing.Point(4, 35)
        txtRecipientAddressLine2.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientAddressLine2.Size = New Drawing.Size(309, 14)
        txtRecipientAddressLine2.TabIndex = 486
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' Label56
        ' 
        Label56.AutoSize = True
        Label56.BackColor = Drawing.Color.Transparent
        Label56.Font = New Drawing.Font("Arial", 7.8F)
        Label56.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label56.Location = New Drawing.Point(3, 2)
        Label56.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.RightToLeft = Windows.Forms.RightToLeft.No
        Label56.Size = New Drawing.Size(171, 14)
        Label56.TabIndex = 486
        Label56.Text = "Street address (including apt. no.)"
        ' 
        ' Label6
        ' 
        Label6.BackColor = Drawing.Color.Transparent
        Label6.Font = New Drawing.Font("Arial", 7.8F)
        Label6.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New Drawing.Point(298, 391)
        Label6.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = Windows.Forms.RightToLeft.No
        Label6.Size = New Drawing.Size(300, 16)
        Label6.TabIndex = 675
        Label6.Text = "Department of the Treasury - Internal Revenue Service"
        Label6.TextAlign = Drawing.ContentAlignment.TopRight
        ' 
        ' chkIsVoid
        ' 
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Location = New Drawing.Point(232, 14)
        chkIsVoid.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Drawing.Size(15, 14)
        chkIsVoid.TabIndex = 679
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' Panel24
        ' 
        Panel24.Anchor = Windows.Forms.AnchorStyles.Top
        Panel24.BackColor = Drawing.Color.Transparent
        Panel24.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(Label22)
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(lblFormYear)
        Panel24.Controls.Add(Label19)
        Panel24.Location = New Drawing.Point(399, 34)
        Panel24.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel24.Name = "Panel24"
        Panel24.Size = New Drawing.Size(118, 133)
        Panel24.TabIndex = 685
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.BackColor = Drawing.Color.Transparent
        Label22.Font = New Drawing.Font("Arial", 10.8F, Drawing.FontStyle.Bold)
        Label22.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New Drawing.Point(46, 111)
        Label22.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.RightToLeft = Windows.Forms.RightToLeft.No
        Label22.Size = New Drawing.Size(55, 18)
        Label22.TabIndex = 362
        Label22.Text = "1098-E"
        ' 
        ' Label1
        ' 
        Label1.BackColor = Drawing.Color.Transparent
        Label1.Font = New Drawing.Font("Arial", 8.25F)
        Label1.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Drawing.Point(14, 113)
        Label1.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = Windows.Forms.RightToLeft.No
        Label1.Size = New Drawing.Size(36, 16)
        Label1.TabIndex = 360
        Label1.Text = "Form"
        ' 
        ' lblFormYear
        ' 
        lblFormYear.BackColor = Drawing.Color.Transparent
        lblFormYear.Font = New Drawing.Font("Arial", 24F, Drawing.FontStyle.Bold)
        lblFormYear.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New Drawing.Point(4, 40)
        lblFormYear.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = Windows.Forms.RightToLeft.No
        lblFormYear.Size = New Drawing.Size(108, 38)
        lblFormYear.TabIndex = 361
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = Drawing.ContentAlignment.TopCenter
        ' 
        ' Label19
        ' 
        Label19.BackColor = Drawing.Color.Transparent
        Label19.Font = New Drawing.Font("Arial", 7.8F)
        Label19.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New Drawing.Point(1, 2)
        Label19.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.RightToLeft = Windows.Forms.RightToLeft.No
        Label19.Size = New Drawing.Size(114, 14)
        Label19.TabIndex = 475
        Label19.Text = "OMB No. 1545-1576"
        Label19.TextAlign = Drawing.ContentAlignment.TopCenter
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Drawing.Color.Transparent
        Panel3.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(Label41)
        Panel3.Controls.Add(txtRecipientAddressCityStateZip)
        Panel3.Location = New Drawing.Point(4, 296)
        Panel3.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Drawing.Size(325, 46)
        Panel3.TabIndex = 683
        ' 
        ' Label41
        ' 
        Label41.BackColor = Drawing.Color.Transparent
        Label41.Font = New Drawing.Font("Arial", 7.8F)
        Label41.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New Drawing.Point(3, 2)
        Label41.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.RightToLeft = Windows.Forms.RightToLeft.No
        Label41.Size = New Drawing.Size(315, 22)
        Label41.TabIndex = 490
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = Drawing.Color.White
        txtRecipientAddressCityStateZip.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New Drawing.Point(4, 26)
        txtRecipientAddressCityStateZip.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientAddressCityStateZip.MaxLength = 0
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New Drawing.Size(309, 14)
        txtRecipientAddressCityStateZip.TabIndex = 489
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = Drawing.Color.White
        txtFilerName.BorderStyle = Windows.Forms.BorderStyle.None
        txtFilerName.Cursor = Windows.Forms.Cursors.IBeam
        txtFilerName.Font = New Drawing.Font("Courier New", 9F)
        txtFilerName.ForeColor = Drawing.SystemColors.WindowText
        txtFilerName.Location = New Drawing.Point(4, 40)
        txtFilerName.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = Windows.Forms.RightToLeft.No
        txtFilerName.Size = New Drawing.Size(309, 14)
        txtFilerName.TabIndex = 343
        txtFilerName.TabStop = False
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = Drawing.Color.White
        txtFilerAddressLine1.BorderStyle = Windows.Forms.BorderStyle.None
        txtFilerAddressLine1.Cursor = Windows.Forms.Cursors.IBeam
        txtFilerAddressLine1.Font = New Drawing.Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = Drawing.SystemColors.WindowText
        txtFilerAddressLine1.Location = New Drawing.Point(4, 58)
        txtFilerAddressLine1.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = Windows.Forms.RightToLeft.No
        txtFilerAddressLine1.Size = New Drawing.Size(309, 14)
        txtFilerAddressLine1.TabIndex = 344
        txtFilerAddressLine1.TabStop = False
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = Drawing.Color.Transparent
        Panel6.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(txtAccountNumber)
        Panel6.Controls.Add(Label38)
        Panel6.Location = New Drawing.Point(4, 340)
        Panel6.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel6.Name = "Panel6"
        Panel6.Size = New Drawing.Size(325, 47)
        Panel6.TabIndex = 668
        Panel6.TabStop = True
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = Drawing.Color.White
        txtAccountNumber.BorderStyle = Windows.Forms.BorderStyle.None
        txtAccountNumber.Cursor = Windows.Forms.Cursors.IBeam
        txtAccountNumber.Font = New Drawing.Font("Courier New", 9F)
        txtAccountNumber.ForeColor = Drawing.SystemColors.WindowText
        txtAccountNumber.Location = New Drawing.Point(4, 26)
        txtAccountNumber.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = Windows.Forms.RightToLeft.No
        txtAccountNumber.Size = New Drawing.Size(234, 14)
        txtAccountNumber.TabIndex = 0
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.BackColor = Drawing.Color.Transparent
        Label38.Font = New Drawing.Font("Arial", 7.8F)
        Label38.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New Drawing.Point(3, 2)
        Label38.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.RightToLeft = Windows.Forms.RightToLeft.No
        Label38.Size = New Drawing.Size(175, 14)
        Label38.TabIndex = 455
        Label38.Text = "Account number (see instructions)"
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = Drawing.Color.Transparent
        Panel9.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(txtTaxpayerNo)
        Panel9.Controls.Add(Label26)
        Panel9.Font = New Drawing.Font("Microsoft Sans Serif", 7.25F)
        Panel9.Location = New Drawing.Point(4, 166)
        Panel9.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel9.Name = "Panel9"
        Panel9.Size = New Drawing.Size(166, 39)
        Panel9.TabIndex = 684
        ' 
        ' txtTaxpayerNo
        ' 
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = Drawing.Color.White
        txtTaxpayerNo.BorderStyle = Windows.Forms.BorderStyle.None
        txtTaxpayerNo.Cursor = Windows.Forms.Cursors.IBeam
        txtTaxpayerNo.Font = New Drawing.Font("Courier New", 9F, Drawing.FontStyle.Bold)
        txtTaxpayerNo.ForeColor = Drawing.SystemColors.WindowText
        txtTaxpayerNo.Location = New Drawing.Point(10, 19)
        txtTaxpayerNo.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtTaxpayerNo.MaxLength = 13
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.RightToLeft = Windows.Forms.RightToLeft.No
        txtTaxpayerNo.Size = New Drawing.Size(129, 14)
        txtTaxpayerNo.TabIndex = 463
        txtTaxpayerNo.TabStop = False
        txtTaxpayerNo.TextAlign = Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.BackColor = Drawing.Color.Transparent
        Label26.Font = New Drawing.Font("Arial", 7.8F)
        Label26.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label26.Location = New Drawing.Point(3, 2)
        Label26.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.RightToLeft = Windows.Forms.RightToLeft.No
        Label26.Size = New Drawing.Size(86, 14)
        Label26.TabIndex = 461
        Label26.Text = "RECIPIENT’S TIN "
        ' 
        ' Label24
        ' 
        Label24.BackColor = Drawing.Color.Transparent
        Label24.Font = New Drawing.Font("Arial", 7.8F)
        Label24.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New Drawing.Point(3, 2)
        Label24.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.RightToLeft = Windows.Forms.RightToLeft.No
        Label24.Size = New Drawing.Size(315, 36)
        Label24.TabIndex = 348
        Label24.Text = "RECIPIENT’S/LENDER’S name, street address, city or town, state or province, country" & ", ZIP or foreign postal code, and telephone number"
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = Drawing.Color.Transparent
        Panel11.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(Label12)
        Panel11.Controls.Add(txtAmtLoanInterest)
        Panel11.Controls.Add(Label32)
        Panel11.Controls.Add(Label17)
        Panel11.Location = New Drawing.Point(328, 166)
        Panel11.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel11.Name = "Panel11"
        Panel11.Size = New Drawing.Size(268, 40)
        Panel11.TabIndex = 665
        Panel11.TabStop = True
        ' 
        ' Label12
        ' 
        Label12.BackColor = Drawing.Color.Transparent
        Label12.Font = New Drawing.Font("Arial", 8F)
        Label12.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New Drawing.Point(3, 20)
        Label12.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = Windows.Forms.RightToLeft.No
        Label12.Size = New Drawing.Size(17, 16)
        Label12.TabIndex = 463
        Label12.Text = "$"
        ' 
        ' txtAmtLoanInterest
        ' 
        txtAmtLoanInterest.AcceptsReturn = True
        txtAmtLoanInterest.BackColor = Drawing.Color.White
        txtAmtLoanInterest.BorderStyle = Windows.Forms.BorderStyle.None
        txtAmtLoanInterest.Cursor = Windows.Forms.Cursors.IBeam
        txtAmtLoanInterest.Font = New Drawing.Font("Courier New", 9F)
        txtAmtLoanInterest.ForeColor = Drawing.SystemColors.WindowText
        txtAmtLoanInterest.Location = New Drawing.Point(21, 19)
        txtAmtLoanInterest.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtAmtLoanInterest.MaxLength = 13
        txtAmtLoanInterest.Name = "txtAmtLoanInterest"
        txtAmtLoanInterest.RightToLeft = Windows.Forms.RightToLeft.No
        txtAmtLoanInterest.Size = New Drawing.Size(129, 14)
        txtAmtLoanInterest.TabIndex = 0
        txtAmtLoanInterest.TextAlign = Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.BackColor = Drawing.Color.Transparent
        Label32.Font = New Drawing.Font("Arial", 7.8F)
        Label32.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New Drawing.Point(20, 2)
        Label32.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = Windows.Forms.RightToLeft.No
        Label32.Size = New Drawing.Size(202, 14)
        Label32.TabIndex = 378
        Label32.Text = "Student loan interest received by lender "
        ' 
        ' Label17
        ' 
        Label17.BackColor = Drawing.Color.Transparent
        Label17.Font = New Drawing.Font("Arial", 8.25F, Drawing.FontStyle.Bold)
        Label17.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New Drawing.Point(1, 1)
        Label17.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.RightToLeft = Windows.Forms.RightToLeft.No
        Label17.Size = New Drawing.Size(15, 16)
        Label17.TabIndex = 368
        Label17.Text = "1"
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Drawing.Color.White
        txtRecipientNameSuffix.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientNameSuffix.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientNameSuffix.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Drawing.Point(290, 20)
        txtRecipientNameSuffix.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientNameSuffix.Size = New Drawing.Size(24, 14)
        txtRecipientNameSuffix.TabIndex = 397
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.BackColor = Drawing.Color.Transparent
        Label43.Font = New Drawing.Font("Arial", 7.8F)
        Label43.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label43.Location = New Drawing.Point(3, 2)
        Label43.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.RightToLeft = Windows.Forms.RightToLeft.No
        Label43.Size = New Drawing.Size(105, 14)
        Label43.TabIndex = 393
        Label43.Text = "BORROWER’S name"
        ' 
        ' txtRecipientNameLast
        ' 
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = Drawing.Color.White
        txtRecipientNameLast.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientNameLast.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientNameLast.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientNameLast.Location = New Drawing.Point(157, 20)
        txtRecipientNameLast.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientNameLast.Size = New Drawing.Size(130, 14)
        txtRecipientNameLast.TabIndex = 396
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = Drawing.Color.White
        txtRecipientNameMiddleInitial.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientNameMiddleInitial.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Drawing.Point(134, 20)
        txtRecipientNameMiddleInitial.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New Drawing.Size(20, 14)
        txtRecipientNameMiddleInitial.TabIndex = 395
        txtRecipientNameMiddleInitial.TabStop = False
        txtRecipientNameMiddleInitial.TextAlign = Windows.Forms.HorizontalAlignment.Center
        ' 
        ' chkIsFeeIncluded
        ' 
        chkIsFeeIncluded.BackColor = Drawing.Color.Transparent
        chkIsFeeIncluded.Font = New Drawing.Font("Courier New", 9F)
        chkIsFeeIncluded.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        chkIsFeeIncluded.Location = New Drawing.Point(245, 23)
        chkIsFeeIncluded.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        chkIsFeeIncluded.Name = "chkIsFeeIncluded"
        chkIsFeeIncluded.RightToLeft = Windows.Forms.RightToLeft.No
        chkIsFeeIncluded.Size = New Drawing.Size(15, 19)
        chkIsFeeIncluded.TabIndex = 371
        chkIsFeeIncluded.UseVisualStyleBackColor = False
        ' 
        ' Label5
        ' 
        Label5.BackColor = Drawing.Color.Transparent
        Label5.Font = New Drawing.Font("Arial", 8.25F, Drawing.FontStyle.Bold)
        Label5.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New Drawing.Point(1, 1)
        Label5.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = Windows.Forms.RightToLeft.No
        Label5.Size = New Drawing.Size(17, 16)
        Label5.TabIndex = 370
        Label5.Text = "2"
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = Drawing.Color.Transparent
        Panel19.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel19.Location = New Drawing.Point(328, 204)
        Panel19.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel19.Name = "Panel19"
        Panel19.Size = New Drawing.Size(268, 137)
        Panel19.TabIndex = 690
        Panel19.TabStop = True
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = Drawing.Color.White
        txtRecipientNameFirst.BorderStyle = Windows.Forms.BorderStyle.None
        txtRecipientNameFirst.Cursor = Windows.Forms.Cursors.IBeam
        txtRecipientNameFirst.Font = New Drawing.Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = Drawing.SystemColors.WindowText
        txtRecipientNameFirst.Location = New Drawing.Point(4, 20)
        txtRecipientNameFirst.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = Windows.Forms.RightToLeft.No
        txtRecipientNameFirst.Size = New Drawing.Size(127, 14)
        txtRecipientNameFirst.TabIndex = 394
        txtRecipientNameFirst.TabStop = False
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Drawing.Color.Transparent
        lblInstruction.Cursor = Windows.Forms.Cursors.Hand
        lblInstruction.Font = New Drawing.Font("Arial", 10.8F, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline)
        lblInstruction.ForeColor = Drawing.Color.Blue
        lblInstruction.Location = New Drawing.Point(7, 392)
        lblInstruction.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = Windows.Forms.RightToLeft.No
        lblInstruction.Size = New Drawing.Size(230, 18)
        lblInstruction.TabIndex = 678
        lblInstruction.Text = "Official 1098-E  IRS Instructions"
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = Drawing.Color.Transparent
        Panel5.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel5.Controls.Add(txtRecipientNameSuffix)
        Panel5.Controls.Add(Label43)
        Panel5.Controls.Add(txtRecipientNameFirst)
        Panel5.Controls.Add(txtRecipientNameLast)
        Panel5.Controls.Add(txtRecipientNameMiddleInitial)
        Panel5.Location = New Drawing.Point(4, 203)
        Panel5.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Drawing.Size(325, 41)
        Panel5.TabIndex = 682
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Location = New Drawing.Point(360, 14)
        chkIsCorrected.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New Drawing.Size(15, 14)
        chkIsCorrected.TabIndex = 680
        chkIsCorrected.TabStop = False
        chkIsCorrected.UseVisualStyleBackColor = True
        ' 
        ' lbNotice
        ' 
        lbNotice.BackColor = Drawing.Color.Transparent
        lbNotice.Font = New Drawing.Font("Arial", 9F)
        lbNotice.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbNotice.Location = New Drawing.Point(606, 231)
        lbNotice.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        lbNotice.Name = "lbNotice"
        lbNotice.RightToLeft = Windows.Forms.RightToLeft.No
        lbNotice.Size = New Drawing.Size(105, 156)
        lbNotice.TabIndex = 677
        lbNotice.Text = "For Privacy Act" & vbCrLf & "and Paperwork" & vbCrLf & "Reduction Act" & vbCrLf & "Notice, see the" & vbCrLf & "2020 General" & vbCrLf & "Instructions for" & vbCrLf & "Certain" & vbCrLf & "Information" & vbCrLf & "Returns."
        lbNotice.TextAlign = Drawing.ContentAlignment.TopRight
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = Drawing.Color.Transparent
        Panel2.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(Label24)
        Panel2.Controls.Add(txtFilerName)
        Panel2.Controls.Add(txtFilerAddressLine1)
        Panel2.Controls.Add(txtFilerAddressLine2)
        Panel2.Controls.Add(txtFilerAddressCityStateZip)
        Panel2.Controls.Add(txtFilerPhone)
        Panel2.Location = New Drawing.Point(4, 34)
        Panel2.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Drawing.Size(325, 133)
        Panel2.TabIndex = 681
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Drawing.Color.Transparent
        Label2.Font = New Drawing.Font("Arial", 14.25F, Drawing.FontStyle.Bold)
        Label2.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Drawing.Point(59, 7)
        Label2.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = Windows.Forms.RightToLeft.No
        Label2.Size = New Drawing.Size(73, 22)
        Label2.TabIndex = 671
        Label2.Text = "1098-E"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.BackColor = Drawing.Color.Transparent
        Label3.Font = New Drawing.Font("Arial", 12F)
        Label3.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label3.Location = New Drawing.Point(10, 10)
        Label3.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = Windows.Forms.RightToLeft.No
        Label3.Size = New Drawing.Size(45, 18)
        Label3.TabIndex = 670
        Label3.Text = "Form"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Drawing.Color.Transparent
        Label4.Font = New Drawing.Font("Arial", 9.75F)
        Label4.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New Drawing.Point(379, 11)
        Label4.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = Windows.Forms.RightToLeft.No
        Label4.Size = New Drawing.Size(87, 16)
        Label4.TabIndex = 673
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = Drawing.Color.Transparent
        Label8.Font = New Drawing.Font("Arial", 14.25F, Drawing.FontStyle.Bold)
        Label8.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Drawing.Point(554, 56)
        Label8.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = Windows.Forms.RightToLeft.No
        Label8.Size = New Drawing.Size(164, 83)
        Label8.TabIndex = 672
        Label8.Text = "Student" & vbCrLf & "Loan Interest" & vbCrLf & "Statement"
        Label8.TextAlign = Drawing.ContentAlignment.TopRight
        ' 
        ' Label37
        ' 
        Label37.BackColor = Drawing.Color.Transparent
        Label37.Font = New Drawing.Font("Arial Narrow", 6.75F)
        Label37.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label37.Location = New Drawing.Point(10, 36)
        Label37.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.RightToLeft = Windows.Forms.RightToLeft.No
        Label37.Size = New Drawing.Size(304, 30)
        Label37.TabIndex = 674
        Label37.Text = "CORPORATION'S name, street address, city or town, state or province, country, ZIP" & " or foreign postal code, and telephone no."
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Drawing.Color.Transparent
        Panel1.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(chkIsFeeIncluded)
        Panel1.Controls.Add(Label20)
        Panel1.Controls.Add(Label5)
        Panel1.Location = New Drawing.Point(328, 340)
        Panel1.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Drawing.Size(268, 47)
        Panel1.TabIndex = 667
        Panel1.TabStop = True
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = Drawing.Color.Transparent
        Label36.Font = New Drawing.Font("Arial", 9.75F)
        Label36.ForeColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New Drawing.Point(252, 11)
        Label36.Margin = New Windows.Forms.Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.RightToLeft = Windows.Forms.RightToLeft.No
        Label36.Size = New Drawing.Size(38, 16)
        Label36.TabIndex = 676
        Label36.Text = "VOID"
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = Drawing.Color.Transparent
        Panel12.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel12.Controls.Add(Panel7)
        Panel12.Location = New Drawing.Point(328, 34)
        Panel12.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel12.Name = "Panel12"
        Panel12.Size = New Drawing.Size(124, 133)
        Panel12.TabIndex = 689
        Panel12.TabStop = True
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Panel7.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Panel7.Location = New Drawing.Point(-1, -1)
        Panel7.Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Panel7.Name = "Panel7"
        Panel7.Size = New Drawing.Size(124, 133)
        Panel7.TabIndex = 692
        Panel7.TabStop = True
        ' 
        ' IrsForm1098Euc
        ' 
        AutoScaleDimensions = New Drawing.SizeF(7F, 15F)
        AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        BackColor = Drawing.SystemColors.ControlLight
        Controls.Add(Panel1)
        Controls.Add(Panel6)
        Controls.Add(Panel19)
        Controls.Add(Panel11)
        Controls.Add(Panel10)
        Controls.Add(Panel16)
        Controls.Add(Label6)
        Controls.Add(chkIsVoid)
        Controls.Add(Panel24)
        Controls.Add(Panel3)
        Controls.Add(Panel9)
        Controls.Add(Panel12)
        Controls.Add(lblInstruction)
        Controls.Add(Panel5)
        Controls.Add(chkIsCorrected)
        Controls.Add(lbNotice)
        Controls.Add(Panel2)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label8)
        Controls.Add(Label37)
        Controls.Add(Label36)
        Margin = New Windows.Forms.Padding(4, 4, 4, 4)
        Name = "IrsForm1098Euc"
        Size = New Drawing.Size(722, 410)
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel12.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Public WithEvents Label20 As Windows.Forms.Label
    Public WithEvents txtFilerPhone As Windows.Forms.TextBox
    Friend WithEvents Panel10 As Windows.Forms.Panel
    Public WithEvents txtFederalNum As Windows.Forms.TextBox
    Public WithEvents Label33 As Windows.Forms.Label
    Public WithEvents txtFilerAddressLine2 As Windows.Forms.TextBox
    Public WithEvents txtFilerAddressCityStateZip As Windows.Forms.TextBox
    Friend WithEvents Panel16 As Windows.Forms.Panel
    Public WithEvents txtRecipientAddressLine1 As Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine2 As Windows.Forms.TextBox
    Public WithEvents Label56 As Windows.Forms.Label
    Public WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents chkIsVoid As Windows.Forms.CheckBox
    Friend WithEvents Panel24 As Windows.Forms.Panel
    Public WithEvents Label1 As Windows.Forms.Label
    Public WithEvents lblFormYear As Windows.Forms.Label
    Public WithEvents Label22 As Windows.Forms.Label
    Public WithEvents Label19 As Windows.Forms.Label
    Friend WithEvents Panel3 As Windows.Forms.Panel
    Public WithEvents Label41 As Windows.Forms.Label
    Public WithEvents txtRecipientAddressCityStateZip As Windows.Forms.TextBox
    Public WithEvents txtFilerName As Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine1 As Windows.Forms.TextBox
    Friend WithEvents Panel6 As Windows.Forms.Panel
    Public WithEvents txtAccountNumber As Windows.Forms.TextBox
    Public WithEvents Label38 As Windows.Forms.Label
    Friend WithEvents Panel9 As Windows.Forms.Panel
    Public WithEvents txtTaxpayerNo As Windows.Forms.TextBox
    Public WithEvents Label26 As Windows.Forms.Label
    Public WithEvents Label24 As Windows.Forms.Label
    Friend WithEvents Panel11 As Windows.Forms.Panel
    Public WithEvents Label12 As Windows.Forms.Label
    Public WithEvents txtAmtLoanInterest As Windows.Forms.TextBox
    Public WithEvents Label32 As Windows.Forms.Label
    Public WithEvents Label17 As Windows.Forms.Label
    Public WithEvents txtRecipientNameSuffix As Windows.Forms.TextBox
    Public WithEvents Label43 As Windows.Forms.Label
    Public WithEvents txtRecipientNameLast As Windows.Forms.TextBox
    Public WithEvents txtRecipientNameMiddleInitial As Windows.Forms.TextBox
    Public WithEvents chkIsFeeIncluded As Windows.Forms.CheckBox
    Public WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Panel19 As Windows.Forms.Panel
    Public WithEvents txtRecipientNameFirst As Windows.Forms.TextBox
    Public WithEvents lblInstruction As Windows.Forms.Label
    Friend WithEvents Panel5 As Windows.Forms.Panel
    Friend WithEvents chkIsCorrected As Windows.Forms.CheckBox
    Public WithEvents lbNotice As Windows.Forms.Label
    Friend WithEvents Panel2 As Windows.Forms.Panel
    Public WithEvents Label2 As Windows.Forms.Label
    Public WithEvents Label3 As Windows.Forms.Label
    Public WithEvents Label4 As Windows.Forms.Label
    Public WithEvents Label8 As Windows.Forms.Label
    Public WithEvents Label37 As Windows.Forms.Label
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Public WithEvents Label36 As Windows.Forms.Label
    Friend WithEvents Panel12 As Windows.Forms.Panel
    Friend WithEvents Panel7 As Windows.Forms.Panel
End Class
