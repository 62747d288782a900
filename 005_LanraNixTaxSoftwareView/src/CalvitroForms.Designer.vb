<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalvitroForms
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdVideo = New System.Windows.Forms.Button()
        Me.lbPayerList = New System.Windows.Forms.Label()
        Me.MultiplePayer = New System.Windows.Forms.RadioButton()
        Me.SinglePayer = New System.Windows.Forms.RadioButton()
        Me.lbTaxFormList = New System.Windows.Forms.Label()
        Me.cboForm = New System.Windows.Forms.ComboBox()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.lbPayer = New System.Windows.Forms.Label()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.labSelectToCalvitro = New System.Windows.Forms.Label()
        Me.labSelectEfiled = New System.Windows.Forms.Label()
        Me.RecipientsToCalvitro = New System.Windows.Forms.ListBox()
        Me.RecipientsEfiled = New System.Windows.Forms.ListBox()
        Me.btnSelectNoCalvitro = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnSelectEfiled = New System.Windows.Forms.Button()
        Me.btnCalvitro = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.lbCalvitroCount = New System.Windows.Forms.Label()
        Me.lbEfiledCount = New System.Windows.Forms.Label()
        Me.lbRecipentOrPayer = New System.Windows.Forms.Label()
        Me.lbRecipentsOrPayers = New System.Windows.Forms.Label()
        Me.TokenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lbRefreshToken = New System.Windows.Forms.Label()
        Me.TimeLeft = New System.Windows.Forms.Timer(Me.components)
        Me.lbTimeElapse = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(153, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Before Getting Started:"
        '
        'cmdVideo
        '
        Me.cmdVideo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVideo.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdVideo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.cmdVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdVideo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVideo.ForeColor = System.Drawing.Color.Blue
        Me.cmdVideo.Location = New System.Drawing.Point(151, 39)
        Me.cmdVideo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdVideo.Name = "cmdVideo"
        Me.cmdVideo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVideo.Size = New System.Drawing.Size(380, 33)
        Me.cmdVideo.TabIndex = 140
        Me.cmdVideo.TabStop = False
        Me.cmdVideo.Text = "Watch a video on how to e-file"
        Me.cmdVideo.UseVisualStyleBackColor = False
        '
        'lbPayerList
        '
        Me.lbPayerList.AutoSize = True
        Me.lbPayerList.BackColor = System.Drawing.Color.Transparent
        Me.lbPayerList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayerList.ForeColor = System.Drawing.Color.Black
        Me.lbPayerList.Location = New System.Drawing.Point(16, 91)
        Me.lbPayerList.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPayerList.Name = "lbPayerList"
        Me.lbPayerList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayerList.Size = New System.Drawing.Size(91, 16)
        Me.lbPayerList.TabIndex = 141
        Me.lbPayerList.Text = "Select to file:"
        '
        'MultiplePayer
        '
        Me.MultiplePayer.AutoSize = True
        Me.MultiplePayer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiplePayer.Location = New System.Drawing.Point(347, 90)
        Me.MultiplePayer.Margin = New System.Windows.Forms.Padding(4)
        Me.MultiplePayer.Name = "MultiplePayer"
        Me.MultiplePayer.Size = New System.Drawing.Size(123, 20)
        Me.MultiplePayer.TabIndex = 144
        Me.MultiplePayer.Text = "Multiple Payers"
        Me.MultiplePayer.UseVisualStyleBackColor = True
        '
        'SinglePayer
        '
        Me.SinglePayer.AutoSize = True
        Me.SinglePayer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SinglePayer.Location = New System.Drawing.Point(500, 90)
        Me.SinglePayer.Margin = New System.Windows.Forms.Padding(4)
        Me.SinglePayer.Name = "SinglePayer"
        Me.SinglePayer.Size = New System.Drawing.Size(107, 20)
        Me.SinglePayer.TabIndex = 145
        Me.SinglePayer.Text = "Single Payer"
        Me.SinglePayer.UseVisualStyleBackColor = True
        '
        'lbTaxFormList
        '
        Me.lbTaxFormList.AutoSize = True
        Me.lbTaxFormList.BackColor = System.Drawing.Color.Transparent
        Me.lbTaxFormList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTaxFormList.ForeColor = System.Drawing.Color.Black
        Me.lbTaxFormList.Location = New System.Drawing.Point(16, 126)
        Me.lbTaxFormList.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbTaxFormList.Name = "lbTaxFormList"
        Me.lbTaxFormList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTaxFormList.Size = New System.Drawing.Size(257, 16)
        Me.lbTaxFormList.TabIndex = 146
        Me.lbTaxFormList.Text = "Select the form you would like to e-file:"
        '
        'cboForm
        '
        Me.cboForm.BackColor = System.Drawing.SystemColors.Window
        Me.cboForm.Enabled = False
        Me.cboForm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboForm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboForm.Location = New System.Drawing.Point(347, 122)
        Me.cboForm.Margin = New System.Windows.Forms.Padding(4)
        Me.cboForm.MaxDropDownItems = 15
        Me.cboForm.Name = "cboForm"
        Me.cboForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboForm.Size = New System.Drawing.Size(259, 24)
        Me.cboForm.TabIndex = 147
        Me.cboForm.TabStop = False
        Me.cboForm.Text = "Select Form"
        '
        'cboPayer
        '
        Me.cboPayer.BackColor = System.Drawing.SystemColors.Window
        Me.cboPayer.Enabled = False
        Me.cboPayer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPayer.Location = New System.Drawing.Point(347, 156)
        Me.cboPayer.Margin = New System.Windows.Forms.Padding(4)
        Me.cboPayer.MaxDropDownItems = 15
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPayer.Size = New System.Drawing.Size(259, 24)
        Me.cboPayer.TabIndex = 149
        Me.cboPayer.TabStop = False
        Me.cboPayer.Text = "Select Payer"
        '
        'lbPayer
        '
        Me.lbPayer.AutoSize = True
        Me.lbPayer.BackColor = System.Drawing.Color.Transparent
        Me.lbPayer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayer.ForeColor = System.Drawing.Color.Black
        Me.lbPayer.Location = New System.Drawing.Point(16, 160)
        Me.lbPayer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPayer.Name = "lbPayer"
        Me.lbPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayer.Size = New System.Drawing.Size(92, 16)
        Me.lbPayer.TabIndex = 148
        Me.lbPayer.Text = "Select Payer:"
        '
        'cboSort
        '
        Me.cboSort.BackColor = System.Drawing.SystemColors.Window
        Me.cboSort.Enabled = False
        Me.cboSort.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSort.Items.AddRange(New Object() {"TIN", "First Name", "Last Name", "Company Name"})
        Me.cboSort.Location = New System.Drawing.Point(18, 198)
        Me.cboSort.Margin = New System.Windows.Forms.Padding(4)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSort.Size = New System.Drawing.Size(245, 24)
        Me.cboSort.TabIndex = 150
        Me.cboSort.TabStop = False
        Me.cboSort.Text = "Sort by"
        '
        'labSelectToCalvitro
        '
        Me.labSelectToCalvitro.AutoSize = True
        Me.labSelectToCalvitro.BackColor = System.Drawing.Color.Transparent
        Me.labSelectToCalvitro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSelectToCalvitro.ForeColor = System.Drawing.Color.Blue
        Me.labSelectToCalvitro.Location = New System.Drawing.Point(16, 241)
        Me.labSelectToCalvitro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labSelectToCalvitro.Name = "labSelectToCalvitro"
        Me.labSelectToCalvitro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSelectToCalvitro.Size = New System.Drawing.Size(169, 16)
        Me.labSelectToCalvitro.TabIndex = 151
        Me.labSelectToCalvitro.Text = "Select Recipients to E-file"
        '
        'labSelectEfiled
        '
        Me.labSelectEfiled.AutoSize = True
        Me.labSelectEfiled.BackColor = System.Drawing.Color.Transparent
        Me.labSelectEfiled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSelectEfiled.ForeColor = System.Drawing.Color.Blue
        Me.labSelectEfiled.Location = New System.Drawing.Point(357, 241)
        Me.labSelectEfiled.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labSelectEfiled.Name = "labSelectEfiled"
        Me.labSelectEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSelectEfiled.Size = New System.Drawing.Size(117, 16)
        Me.labSelectEfiled.TabIndex = 152
        Me.labSelectEfiled.Text = "Recipients E-filed"
        '
        'RecipientsToCalvitro
        '
        Me.RecipientsToCalvitro.BackColor = System.Drawing.Color.White
        Me.RecipientsToCalvitro.DisplayMember = "TaxIdAndEntityName"
        Me.RecipientsToCalvitro.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsToCalvitro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RecipientsToCalvitro.ItemHeight = 17
        Me.RecipientsToCalvitro.Location = New System.Drawing.Point(16, 264)
        Me.RecipientsToCalvitro.Margin = New System.Windows.Forms.Padding(4)
        Me.RecipientsToCalvitro.Name = "RecipientsToCalvitro"
        Me.RecipientsToCalvitro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RecipientsToCalvitro.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.RecipientsToCalvitro.Size = New System.Drawing.Size(323, 344)
        Me.RecipientsToCalvitro.TabIndex = 153
        Me.RecipientsToCalvitro.TabStop = False
        Me.RecipientsToCalvitro.ValueMember = "Id"
        '
        'RecipientsEfiled
        '
        Me.RecipientsEfiled.BackColor = System.Drawing.Color.White
        Me.RecipientsEfiled.DisplayMember = "TaxIdAndEntityName"
        Me.RecipientsEfiled.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsEfiled.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RecipientsEfiled.ItemHeight = 17
        Me.RecipientsEfiled.Location = New System.Drawing.Point(357, 264)
        Me.RecipientsEfiled.Margin = New System.Windows.Forms.Padding(4)
        Me.RecipientsEfiled.Name = "RecipientsEfiled"
        Me.RecipientsEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RecipientsEfiled.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.RecipientsEfiled.Size = New System.Drawing.Size(323, 344)
        Me.RecipientsEfiled.TabIndex = 154
        Me.RecipientsEfiled.TabStop = False
        Me.RecipientsEfiled.ValueMember = "Id"
        '
        'btnSelectNoCalvitro
        '
        Me.btnSelectNoCalvitro.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelectNoCalvitro.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSelectNoCalvitro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSelectNoCalvitro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectNoCalvitro.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSelectNoCalvitro.ForeColor = System.Drawing.Color.Black
        Me.btnSelectNoCalvitro.Location = New System.Drawing.Point(240, 631)
        Me.btnSelectNoCalvitro.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSelectNoCalvitro.Name = "btnSelectNoCalvitro"
        Me.btnSelectNoCalvitro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSelectNoCalvitro.Size = New System.Drawing.Size(100, 33)
        Me.btnSelectNoCalvitro.TabIndex = 155
        Me.btnSelectNoCalvitro.TabStop = False
        Me.btnSelectNoCalvitro.Text = "Select All"
        Me.btnSelectNoCalvitro.UseVisualStyleBackColor = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnReset.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Location = New System.Drawing.Point(467, 631)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnReset.Size = New System.Drawing.Size(100, 33)
        Me.btnReset.TabIndex = 156
        Me.btnReset.TabStop = False
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnSelectEfiled
        '
        Me.btnSelectEfiled.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelectEfiled.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSelectEfiled.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnSelectEfiled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectEfiled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSelectEfiled.ForeColor = System.Drawing.Color.Black
        Me.btnSelectEfiled.Location = New System.Drawing.Point(580, 631)
        Me.btnSelectEfiled.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSelectEfiled.Name = "btnSelectEfiled"
        Me.btnSelectEfiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSelectEfiled.Size = New System.Drawing.Size(100, 33)
        Me.btnSelectEfiled.TabIndex = 157
        Me.btnSelectEfiled.TabStop = False
        Me.btnSelectEfiled.Text = "Select All"
        Me.btnSelectEfiled.UseVisualStyleBackColor = False
        '
        'btnCalvitro
        '
        Me.btnCalvitro.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCalvitro.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCalvitro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnCalvitro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalvitro.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCalvitro.ForeColor = System.Drawing.Color.Black
        Me.btnCalvitro.Location = New System.Drawing.Point(580, 678)
        Me.btnCalvitro.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCalvitro.Name = "btnCalvitro"
        Me.btnCalvitro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalvitro.Size = New System.Drawing.Size(100, 33)
        Me.btnCalvitro.TabIndex = 158
        Me.btnCalvitro.TabStop = False
        Me.btnCalvitro.Text = "E-File"
        Me.btnCalvitro.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHelp.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnHelp.ForeColor = System.Drawing.Color.Black
        Me.btnHelp.Location = New System.Drawing.Point(20, 678)
        Me.btnHelp.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnHelp.Size = New System.Drawing.Size(100, 33)
        Me.btnHelp.TabIndex = 159
        Me.btnHelp.TabStop = False
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'lbCalvitroCount
        '
        Me.lbCalvitroCount.BackColor = System.Drawing.Color.Transparent
        Me.lbCalvitroCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCalvitroCount.ForeColor = System.Drawing.Color.Blue
        Me.lbCalvitroCount.Location = New System.Drawing.Point(16, 632)
        Me.lbCalvitroCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCalvitroCount.Name = "lbCalvitroCount"
        Me.lbCalvitroCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbCalvitroCount.Size = New System.Drawing.Size(16, 22)
        Me.lbCalvitroCount.TabIndex = 160
        Me.lbCalvitroCount.Text = "0"
        Me.lbCalvitroCount.Visible = False
        '
        'lbEfiledCount
        '
        Me.lbEfiledCount.BackColor = System.Drawing.Color.Transparent
        Me.lbEfiledCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEfiledCount.ForeColor = System.Drawing.Color.Blue
        Me.lbEfiledCount.Location = New System.Drawing.Point(357, 632)
        Me.lbEfiledCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbEfiledCount.Name = "lbEfiledCount"
        Me.lbEfiledCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEfiledCount.Size = New System.Drawing.Size(13, 22)
        Me.lbEfiledCount.TabIndex = 161
        Me.lbEfiledCount.Text = "0"
        Me.lbEfiledCount.Visible = False
        '
        'lbRecipentOrPayer
        '
        Me.lbRecipentOrPayer.AutoSize = True
        Me.lbRecipentOrPayer.BackColor = System.Drawing.Color.Transparent
        Me.lbRecipentOrPayer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRecipentOrPayer.ForeColor = System.Drawing.Color.Blue
        Me.lbRecipentOrPayer.Location = New System.Drawing.Point(16, 612)
        Me.lbRecipentOrPayer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbRecipentOrPayer.Name = "lbRecipentOrPayer"
        Me.lbRecipentOrPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRecipentOrPayer.Size = New System.Drawing.Size(67, 15)
        Me.lbRecipentOrPayer.TabIndex = 162
        Me.lbRecipentOrPayer.Text = "Recipients"
        '
        'lbRecipentsOrPayers
        '
        Me.lbRecipentsOrPayers.AutoSize = True
        Me.lbRecipentsOrPayers.BackColor = System.Drawing.Color.Transparent
        Me.lbRecipentsOrPayers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRecipentsOrPayers.ForeColor = System.Drawing.Color.Blue
        Me.lbRecipentsOrPayers.Location = New System.Drawing.Point(357, 612)
        Me.lbRecipentsOrPayers.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbRecipentsOrPayers.Name = "lbRecipentsOrPayers"
        Me.lbRecipentsOrPayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRecipentsOrPayers.Size = New System.Drawing.Size(67, 15)
        Me.lbRecipentsOrPayers.TabIndex = 163
        Me.lbRecipentsOrPayers.Text = "Recipients"
        '
        'TokenTimer
        '
        Me.TokenTimer.Enabled = True
        Me.TokenTimer.Interval = 1000
        '
        'lbRefreshToken
        '
        Me.lbRefreshToken.Location = New System.Drawing.Point(400, 678)
        Me.lbRefreshToken.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbRefreshToken.Name = "lbRefreshToken"
        Me.lbRefreshToken.Size = New System.Drawing.Size(148, 29)
        Me.lbRefreshToken.TabIndex = 166
        Me.lbRefreshToken.Text = "Refresh  . . . # 0"
        Me.lbRefreshToken.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbRefreshToken.Visible = False
        '
        'TimeLeft
        '
        Me.TimeLeft.Interval = 1000
        '
        'lbTimeElapse
        '
        Me.lbTimeElapse.Location = New System.Drawing.Point(207, 678)
        Me.lbTimeElapse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbTimeElapse.Name = "lbTimeElapse"
        Me.lbTimeElapse.Size = New System.Drawing.Size(148, 29)
        Me.lbTimeElapse.TabIndex = 167
        Me.lbTimeElapse.Text = "Time remain .  .  ."
        Me.lbTimeElapse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbTimeElapse.Visible = False
        '
        'CalvitroForms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(696, 720)
        Me.Controls.Add(Me.lbTimeElapse)
        Me.Controls.Add(Me.lbRefreshToken)
        Me.Controls.Add(Me.lbCalvitroCount)
        Me.Controls.Add(Me.lbRecipentsOrPayers)
        Me.Controls.Add(Me.lbRecipentOrPayer)
        Me.Controls.Add(Me.lbEfiledCount)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCalvitro)
        Me.Controls.Add(Me.btnSelectEfiled)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnSelectNoCalvitro)
        Me.Controls.Add(Me.RecipientsToCalvitro)
        Me.Controls.Add(Me.labSelectEfiled)
        Me.Controls.Add(Me.labSelectToCalvitro)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.lbPayer)
        Me.Controls.Add(Me.cboForm)
        Me.Controls.Add(Me.lbTaxFormList)
        Me.Controls.Add(Me.SinglePayer)
        Me.Controls.Add(Me.MultiplePayer)
        Me.Controls.Add(Me.lbPayerList)
        Me.Controls.Add(Me.cmdVideo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RecipientsEfiled)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(714, 771)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(701, 705)
        Me.Name = "CalvitroForms"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "E-file My Forms"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As Label
    Public WithEvents cmdVideo As Button
    Public WithEvents lbPayerList As Label
    Friend WithEvents MultiplePayer As RadioButton
    Friend WithEvents SinglePayer As RadioButton
    Public WithEvents lbTaxFormList As Label
    Public WithEvents lbPayer As Label
    Public WithEvents cboSort As ComboBox
    Public WithEvents labSelectToCalvitro As Label
    Public WithEvents labSelectEfiled As Label
    Public WithEvents RecipientsEfiled As ListBox
    Public WithEvents btnSelectNoCalvitro As Button
    Public WithEvents btnReset As Button
    Public WithEvents btnSelectEfiled As Button
    Public WithEvents btnCalvitro As Button
    Public WithEvents btnHelp As Button
    Public WithEvents RecipientsToCalvitro As ListBox
    Public WithEvents lbCalvitroCount As Label
    Public WithEvents lbEfiledCount As Label
    Public WithEvents lbRecipentOrPayer As Label
    Public WithEvents lbRecipentsOrPayers As Label
    Public WithEvents cboPayer As ComboBox
    Public WithEvents cboForm As ComboBox
    Friend WithEvents lbRefreshToken As Label
    Friend WithEvents TokenTimer As Timer
    Friend WithEvents TimeLeft As Timer
    Friend WithEvents lbTimeElapse As Label
End Class
