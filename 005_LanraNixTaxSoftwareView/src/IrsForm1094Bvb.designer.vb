<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IrsForm1094Bvb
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txtTotalFormCount = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAddressCity = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAddressPostalCode = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtAddressStreetLine2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAddressStreetLine1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtAddressStateOrProvince = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTaxID = New System.Windows.Forms.TextBox()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFilerEntityName1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCompContactName = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.PnlConnection = New System.Windows.Forms.Panel()
        Me.Panel2.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.Panel5.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel15.SuspendLayout
        Me.Panel13.SuspendLayout
        Me.Panel10.SuspendLayout
        Me.Panel7.SuspendLayout
        Me.Panel6.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.Panel14.SuspendLayout
        Me.SuspendLayout
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label6.Location = New System.Drawing.Point(14, 33)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(147, 32)
        Me.Label6.TabIndex = 386
        Me.Label6.Text = "Department of the Treasury Internal Revenue Service"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label3.Location = New System.Drawing.Point(14, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.TabIndex = 361
        Me.Label3.Text = "Form"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label2.Location = New System.Drawing.Point(46, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(90, 29)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "1094-B"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblFormYear)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Location = New System.Drawing.Point(4, 7)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(782, 69)
        Me.Panel2.TabIndex = 204
        '
        'lblFormYear
        '
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 24!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblFormYear.Location = New System.Drawing.Point(649, 30)
        Me.lblFormYear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormYear.Size = New System.Drawing.Size(129, 35)
        Me.lblFormYear.TabIndex = 387
        Me.lblFormYear.Text = "2017"
        Me.lblFormYear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(645, -1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 26)
        Me.Panel1.TabIndex = 202
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(129, 16)
        Me.Label1.TabIndex = 388
        Me.Label1.Text = "OMB No. 1545--2252"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(168, -1)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(478, 69)
        Me.Panel5.TabIndex = 201
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 14)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(475, 50)
        Me.Label4.TabIndex = 197
        Me.Label4.Text = "Transmittal of Health Coverage Information Returns "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.Panel13)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Location = New System.Drawing.Point(4, 75)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(550, 219)
        Me.Panel3.TabIndex = 205
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.txtTotalFormCount)
        Me.Panel15.Controls.Add(Me.Label16)
        Me.Panel15.Location = New System.Drawing.Point(-1, 184)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(550, 33)
        Me.Panel15.TabIndex = 209
        '
        'txtTotalFormCount
        '
        Me.txtTotalFormCount.AcceptsReturn = true
        Me.txtTotalFormCount.BackColor = System.Drawing.Color.White
        Me.txtTotalFormCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalFormCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalFormCount.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtTotalFormCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotalFormCount.Location = New System.Drawing.Point(451, 8)
        Me.txtTotalFormCount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTotalFormCount.MaxLength = 0
        Me.txtTotalFormCount.Name = "txtTotalFormCount"
        Me.txtTotalFormCount.ReadOnly = true
        Me.txtTotalFormCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalFormCount.Size = New System.Drawing.Size(78, 15)
        Me.txtTotalFormCount.TabIndex = 231
        Me.txtTotalFormCount.TabStop = false
        Me.txtTotalFormCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label16.Location = New System.Drawing.Point(3, 10)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(419, 14)
        Me.Label16.TabIndex = 224
        Me.Label16.Text = "9.  Total number of Forms 1095-B submitted with this transmittal  . . . . . . . . . . . . . . . . . . . . . . . . . ."
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.txtAddressCity)
        Me.Panel13.Controls.Add(Me.Label10)
        Me.Panel13.Controls.Add(Me.txtAddressPostalCode)
        Me.Panel13.Location = New System.Drawing.Point(304, 80)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(246, 105)
        Me.Panel13.TabIndex = 209
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(81, 14)
        Me.Label5.TabIndex = 227
        Me.Label5.Text = "6.  City or town"
        '
        'txtAddressCity
        '
        Me.txtAddressCity.AcceptsReturn = true
        Me.txtAddressCity.BackColor = System.Drawing.Color.White
        Me.txtAddressCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddressCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddressCity.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtAddressCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddressCity.Location = New System.Drawing.Point(10, 22)
        Me.txtAddressCity.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddressCity.MaxLength = 29
        Me.txtAddressCity.Name = "txtAddressCity"
        Me.txtAddressCity.ReadOnly = true
        Me.txtAddressCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddressCity.Size = New System.Drawing.Size(214, 14)
        Me.txtAddressCity.TabIndex = 228
        Me.txtAddressCity.TabStop = false
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label10.Location = New System.Drawing.Point(3, 65)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(208, 14)
        Me.Label10.TabIndex = 229
        Me.Label10.Text = "8.  Country and ZIP or foreign postal code"
        '
        'txtAddressPostalCode
        '
        Me.txtAddressPostalCode.AcceptsReturn = true
        Me.txtAddressPostalCode.BackColor = System.Drawing.Color.White
        Me.txtAddressPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddressPostalCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddressPostalCode.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtAddressPostalCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddressPostalCode.Location = New System.Drawing.Point(10, 83)
        Me.txtAddressPostalCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddressPostalCode.MaxLength = 0
        Me.txtAddressPostalCode.Name = "txtAddressPostalCode"
        Me.txtAddressPostalCode.ReadOnly = true
        Me.txtAddressPostalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddressPostalCode.Size = New System.Drawing.Size(214, 14)
        Me.txtAddressPostalCode.TabIndex = 230
        Me.txtAddressPostalCode.TabStop = false
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.txtAddressStreetLine2)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Controls.Add(Me.txtAddressStreetLine1)
        Me.Panel10.Controls.Add(Me.Label12)
        Me.Panel10.Controls.Add(Me.txtAddressStateOrProvince)
        Me.Panel10.Location = New System.Drawing.Point(-1, 80)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(306, 105)
        Me.Panel10.TabIndex = 208
        '
        'txtAddressStreetLine2
        '
        Me.txtAddressStreetLine2.AcceptsReturn = true
        Me.txtAddressStreetLine2.BackColor = System.Drawing.Color.White
        Me.txtAddressStreetLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddressStreetLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddressStreetLine2.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtAddressStreetLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddressStreetLine2.Location = New System.Drawing.Point(6, 41)
        Me.txtAddressStreetLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddressStreetLine2.MaxLength = 0
        Me.txtAddressStreetLine2.Name = "txtAddressStreetLine2"
        Me.txtAddressStreetLine2.ReadOnly = true
        Me.txtAddressStreetLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddressStreetLine2.Size = New System.Drawing.Size(286, 14)
        Me.txtAddressStreetLine2.TabIndex = 225
        Me.txtAddressStreetLine2.TabStop = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label11.Location = New System.Drawing.Point(3, 4)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(231, 14)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "5.  Street address (including room or suite no.)"
        '
        'txtAddressStreetLine1
        '
        Me.txtAddressStreetLine1.AcceptsReturn = true
        Me.txtAddressStreetLine1.BackColor = System.Drawing.Color.White
        Me.txtAddressStreetLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddressStreetLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddressStreetLine1.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtAddressStreetLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddressStreetLine1.Location = New System.Drawing.Point(6, 22)
        Me.txtAddressStreetLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddressStreetLine1.MaxLength = 0
        Me.txtAddressStreetLine1.Name = "txtAddressStreetLine1"
        Me.txtAddressStreetLine1.ReadOnly = true
        Me.txtAddressStreetLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddressStreetLine1.Size = New System.Drawing.Size(286, 14)
        Me.txtAddressStreetLine1.TabIndex = 224
        Me.txtAddressStreetLine1.TabStop = false
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label12.Location = New System.Drawing.Point(3, 65)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(105, 14)
        Me.Label12.TabIndex = 225
        Me.Label12.Text = "7.  State or province"
        '
        'txtAddressStateOrProvince
        '
        Me.txtAddressStateOrProvince.AcceptsReturn = true
        Me.txtAddressStateOrProvince.BackColor = System.Drawing.Color.White
        Me.txtAddressStateOrProvince.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddressStateOrProvince.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddressStateOrProvince.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtAddressStateOrProvince.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddressStateOrProvince.Location = New System.Drawing.Point(6, 83)
        Me.txtAddressStateOrProvince.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddressStateOrProvince.MaxLength = 45
        Me.txtAddressStateOrProvince.Name = "txtAddressStateOrProvince"
        Me.txtAddressStateOrProvince.ReadOnly = true
        Me.txtAddressStateOrProvince.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddressStateOrProvince.Size = New System.Drawing.Size(286, 14)
        Me.txtAddressStateOrProvince.TabIndex = 226
        Me.txtAddressStateOrProvince.TabStop = false
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.txtTaxID)
        Me.Panel7.Controls.Add(Me.txtPhone)
        Me.Panel7.Location = New System.Drawing.Point(339, -1)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(210, 82)
        Me.Panel7.TabIndex = 208
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label14.Location = New System.Drawing.Point(2, 4)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(194, 14)
        Me.Label14.TabIndex = 231
        Me.Label14.Text = "2.  Employer Identification number (EIN)"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label15.Location = New System.Drawing.Point(3, 42)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(148, 14)
        Me.Label15.TabIndex = 233
        Me.Label15.Text = "4.  Contact telephone number"
        '
        'txtTaxID
        '
        Me.txtTaxID.AcceptsReturn = true
        Me.txtTaxID.BackColor = System.Drawing.Color.White
        Me.txtTaxID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxID.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Bold)
        Me.txtTaxID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxID.Location = New System.Drawing.Point(10, 21)
        Me.txtTaxID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTaxID.MaxLength = 0
        Me.txtTaxID.Name = "txtTaxID"
        Me.txtTaxID.ReadOnly = true
        Me.txtTaxID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxID.Size = New System.Drawing.Size(184, 14)
        Me.txtTaxID.TabIndex = 232
        Me.txtTaxID.TabStop = false
        Me.txtTaxID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPhone
        '
        Me.txtPhone.AcceptsReturn = true
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhone.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhone.Location = New System.Drawing.Point(10, 60)
        Me.txtPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPhone.MaxLength = 0
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = true
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhone.Size = New System.Drawing.Size(184, 14)
        Me.txtPhone.TabIndex = 234
        Me.txtPhone.TabStop = false
        Me.txtPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.txtFilerEntityName1)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.txtCompContactName)
        Me.Panel6.Location = New System.Drawing.Point(-1, -1)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(341, 82)
        Me.Panel6.TabIndex = 207
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label8.Location = New System.Drawing.Point(3, 4)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(79, 14)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "1.  Filer's name"
        '
        'txtFilerEntityName1
        '
        Me.txtFilerEntityName1.AcceptsReturn = true
        Me.txtFilerEntityName1.BackColor = System.Drawing.Color.White
        Me.txtFilerEntityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEntityName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEntityName1.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtFilerEntityName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEntityName1.Location = New System.Drawing.Point(7, 21)
        Me.txtFilerEntityName1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerEntityName1.MaxLength = 0
        Me.txtFilerEntityName1.Name = "txtFilerEntityName1"
        Me.txtFilerEntityName1.ReadOnly = true
        Me.txtFilerEntityName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEntityName1.Size = New System.Drawing.Size(326, 14)
        Me.txtFilerEntityName1.TabIndex = 224
        Me.txtFilerEntityName1.TabStop = false
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 42)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(150, 14)
        Me.Label7.TabIndex = 225
        Me.Label7.Text = "3.  Name of person to contact"
        '
        'txtCompContactName
        '
        Me.txtCompContactName.AcceptsReturn = true
        Me.txtCompContactName.BackColor = System.Drawing.Color.White
        Me.txtCompContactName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompContactName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCompContactName.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtCompContactName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCompContactName.Location = New System.Drawing.Point(7, 60)
        Me.txtCompContactName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCompContactName.MaxLength = 0
        Me.txtCompContactName.Name = "txtCompContactName"
        Me.txtCompContactName.ReadOnly = true
        Me.txtCompContactName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCompContactName.Size = New System.Drawing.Size(326, 14)
        Me.txtCompContactName.TabIndex = 226
        Me.txtCompContactName.TabStop = false
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtTitle)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(4, 291)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(782, 72)
        Me.Panel4.TabIndex = 206
        '
        'txtTitle
        '
        Me.txtTitle.AcceptsReturn = true
        Me.txtTitle.BackColor = System.Drawing.Color.White
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTitle.Font = New System.Drawing.Font("Courier New", 9!)
        Me.txtTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTitle.Location = New System.Drawing.Point(59, 51)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTitle.MaxLength = 39
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTitle.Size = New System.Drawing.Size(350, 14)
        Me.txtTitle.TabIndex = 232
        Me.txtTitle.TabStop = false
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label17.Location = New System.Drawing.Point(4, 51)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(34, 15)
        Me.Label17.TabIndex = 233
        Me.Label17.Text = "Title:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label13.Location = New System.Drawing.Point(4, 7)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(770, 35)
        Me.Label13.TabIndex = 224
        Me.Label13.Text = "Under penalties of perjury, I declare that I have examined this return and accompa"& 
    "nying documents, and to the best of my knowledge and belief, they are true, corr"& 
    "ect, and complete."
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = true
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(6, 370)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(227, 18)
        Me.lblInstruction.TabIndex = 574
        Me.lblInstruction.Text = "Official 1094-B IRS Instructions"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label9.Location = New System.Drawing.Point(577, 195)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(199, 22)
        Me.Label9.TabIndex = 581
        Me.Label9.Text = "For Official Use Only"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(733, 225)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(22, 31)
        Me.Panel17.TabIndex = 580
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(702, 225)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(22, 31)
        Me.Panel8.TabIndex = 579
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(660, 225)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 31)
        Me.Panel9.TabIndex = 578
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(597, 225)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(22, 31)
        Me.Panel11.TabIndex = 577
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(564, 225)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(22, 31)
        Me.Panel12.TabIndex = 576
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Panel16)
        Me.Panel14.Controls.Add(Me.Panel18)
        Me.Panel14.Controls.Add(Me.Panel19)
        Me.Panel14.Controls.Add(Me.Panel20)
        Me.Panel14.Location = New System.Drawing.Point(568, 225)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(214, 31)
        Me.Panel14.TabIndex = 575
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(186, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(22, 31)
        Me.Panel16.TabIndex = 163
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(113, 0)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(22, 31)
        Me.Panel18.TabIndex = 161
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(71, 0)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(22, 31)
        Me.Panel19.TabIndex = 159
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(50, 0)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(22, 31)
        Me.Panel20.TabIndex = 158
        '
        'PnlConnection
        '
        Me.PnlConnection.BackColor = System.Drawing.Color.Transparent
        Me.PnlConnection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlConnection.Location = New System.Drawing.Point(564, 255)
        Me.PnlConnection.Margin = New System.Windows.Forms.Padding(4)
        Me.PnlConnection.Name = "PnlConnection"
        Me.PnlConnection.Size = New System.Drawing.Size(68, 1)
        Me.PnlConnection.TabIndex = 582
        '
        'IrsForm1094Bvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.PnlConnection)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsForm1094Bvb"
        Me.Size = New System.Drawing.Size(790, 388)
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel5.ResumeLayout(false)
        Me.Panel3.ResumeLayout(false)
        Me.Panel15.ResumeLayout(false)
        Me.Panel15.PerformLayout
        Me.Panel13.ResumeLayout(false)
        Me.Panel13.PerformLayout
        Me.Panel10.ResumeLayout(false)
        Me.Panel10.PerformLayout
        Me.Panel7.ResumeLayout(false)
        Me.Panel7.PerformLayout
        Me.Panel6.ResumeLayout(false)
        Me.Panel6.PerformLayout
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        Me.Panel14.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Public WithEvents Label6 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label2 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Public WithEvents Label1 As Label
    Friend WithEvents Panel5 As Panel
    Public WithEvents Label4 As Label
    Friend WithEvents Panel3 As Panel
    Public WithEvents txtCompContactName As TextBox
    Public WithEvents Label7 As Label
    Public WithEvents txtFilerEntityName1 As TextBox
    Public WithEvents Label8 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel10 As Panel
    Public WithEvents txtAddressStreetLine1 As TextBox
    Public WithEvents Label12 As Label
    Public WithEvents txtAddressStateOrProvince As TextBox
    Friend WithEvents Panel7 As Panel
    Public WithEvents Label5 As Label
    Public WithEvents txtAddressCity As TextBox
    Public WithEvents txtAddressPostalCode As TextBox
    Public WithEvents Label10 As Label
    Friend WithEvents Panel15 As Panel
    Public WithEvents Label16 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label15 As Label
    Public WithEvents txtTaxID As TextBox
    Public WithEvents txtPhone As TextBox
    Public WithEvents txtTotalFormCount As TextBox
    Public WithEvents Label13 As Label
    Public WithEvents Label11 As Label
    Public WithEvents txtAddressStreetLine2 As TextBox
    Public WithEvents lblInstruction As Label
    Public WithEvents Label17 As Label
    Public WithEvents txtTitle As TextBox
    Public WithEvents Label9 As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel20 As Panel
    Public WithEvents lblFormYear As Label
    Friend WithEvents PnlConnection As Panel
End Class
