' Shows a form where the user picks a tax form and opens its instruction PDF from the
' "Instructions" folder under the application directory. On load, TaxFormList reads the
' application settings through a view model. It shows one of three option panels based on the
' software version, resizes the form to fit, and pre-checks the option matching SelectedIrsForm.
' The Display button turns the checked option in each visible panel into a file name and hands the
' full path to WebApiCall.OpenSite. SelectedIrsForm must be set before the form loads, because it
' is read only there.
#Region " Imports "
Imports LanraNix.TaxSoftware.ViewModel
#End Region

Friend Class Instructions
	Inherits System.Windows.Forms.Form

#Region " Declarations "

    ''' <summary>
    ''' Read only once, during Load, to pick the pre-checked option; changing it after the form is
    ''' shown has no effect.
    ''' </summary>
    Public Property SelectedIrsForm As Enums.IrsFormType
    ''' <summary>
    ''' A fresh view model per form instance, used only to load settings and read the software
    ''' version.
    ''' </summary>
    Private Property CurrMdiHostVm As New MdiHostVm

#End Region

#Region "Event Methods"
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Panels are checked in the order LaserLink, TFP, ACA, so a later visible panel with a checked
	''' option overrides an earlier match. If nothing matches, iFileName stays empty and the path
	''' passed ends at the Instructions folder itself.
	''' </summary>
	Private Sub cmdDisplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDisplay.Click
		Dim iFileName As String = String.Empty

		If pnLaserLink.Visible = True Then
			If opt1098.Checked Then
				iFileName = "i1098.pdf"
			ElseIf opt1098ET.Checked Then
				iFileName = "i1098e and 1098t.pdf"
			ElseIf opt1099AC.Checked Then
				iFileName = "i1099a and 1099c.pdf"
			ElseIf opt1099B.Checked Then
				iFileName = "i1099b.pdf"
			ElseIf opt1099DIV.Checked Then
				iFileName = "i1099div.pdf"
			ElseIf opt1099G.Checked Then
				iFileName = "i1099g.pdf"
			ElseIf opt1099INT.Checked Then
				iFileName = "i1099int.pdf"
			ElseIf opt1099MISC.Checked Then
				iFileName = "i1099msc.pdf"
			ElseIf opt1099PATR.Checked Then
				iFileName = "i1099patr.pdf"
			ElseIf opt1099R.Checked Then
				' 1099-R and 5498 share one instruction file, as do W-2/W-3 and W-2c/W-3c below.
				iFileName = "i1099r and 5498.pdf"
			ElseIf opt1099S.Checked Then
				iFileName = "i1099s.pdf"
			ElseIf opt5498.Checked Then
				iFileName = "i1099r and 5498.pdf"
			ElseIf opt1096.Checked Then
				iFileName = "i1099gi.pdf"
			ElseIf optW2W3.Checked Then
				iFileName = "iw2-w3-w2c-w3c.pdf"
			ElseIf optW2CW3C.Checked Then
				iFileName = "iw2-w3-w2c-w3c.pdf"
			ElseIf opt1095B.Checked Then
				iFileName = "i109495b.pdf"
			ElseIf opt1095C.Checked Then
				iFileName = "i109495c.pdf"
			ElseIf optW2G.Checked Then
                iFileName = "iw2g.pdf"
            End If
		End If

		If pnTFP.Visible = True Then
			If opt1098TFP.Checked Then
                iFileName = "i1098.pdf"
            ElseIf opt1098tTFP.Checked Then
				iFileName = "i1098e and 1098t.pdf"
			ElseIf opt1099cTFP.Checked Then
				iFileName = "i1099a and 1099c.pdf"
			ElseIf opt1099bTFP.Checked Then
				iFileName = "i1099b.pdf"
			ElseIf opt1099divTFP.Checked Then
				iFileName = "i1099div.pdf"
			ElseIf opt1099intTFP.Checked Then
				iFileName = "i1099int.pdf"
			ElseIf opt1099miscTFP.Checked Then
				iFileName = "i1099msc.pdf"
			ElseIf opt1099rTFP.Checked Then
				iFileName = "i1099r and 5498.pdf"
			ElseIf opt1099sTFP.Checked Then
				iFileName = "i1099s.pdf"
			ElseIf opt1096TFP.Checked Then
                iFileName = "i1099gi.pdf"
            ElseIf optw2TFP.Checked Then
				iFileName = "iw2-w3-w2c-w3c.pdf"
			End If
		End If

		If pnlACA.Visible Then
			If optACA1095B.Checked Then
				iFileName = "i109495b.pdf"
			ElseIf optACA1095C.Checked Then
				iFileName = "i109495c.pdf"
			End If
		End If

		' For example, choosing 1099-B yields "<app dir>\Instructions\i1099b.pdf".
		Call WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\Instructions\" & iFileName)
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub

	Private Sub frmInstructions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call TaxFormList()
	End Sub
#End Region

#Region "Functions and Subs"

	''' <summary>
	''' If GetApplicationSettings returns an empty string, no panel is rearranged and the designer
	''' layout stays. Otherwise the active panel is moved to Left 10 and the others to Left 540,
	''' outside the 535-wide form, and are also hidden and disabled.
	''' </summary>
	Private Sub TaxFormList()

		If CurrMdiHostVm.GetApplicationSettings() <> String.Empty Then
			If CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.LaserLink Then
				pnLaserLink.Enabled = True
				pnLaserLink.Visible = True
				pnLaserLink.Left = 10
				pnTFP.Enabled = False
				pnTFP.Visible = False
				pnTFP.Left = 540
				pnlACA.Enabled = False
				pnlACA.Visible = False
				pnlACA.Left = 540
				pnMessage.Top = 225
				pnButtons.Top = 285
				Me.Size = New Size(535, 370)
			ElseIf CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.TaxFormPrinting Then
				pnTFP.Enabled = True
				pnTFP.Visible = True
				pnTFP.Left = 10
				pnLaserLink.Enabled = False
				pnLaserLink.Visible = False
				pnLaserLink.Left = 540
				pnlACA.Enabled = False
				pnlACA.Visible = False
				pnlACA.Left = 540
				pnMessage.Top = 140
				pnButtons.Top = 194
				Me.Size = New Size(535, 275)
			ElseIf CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.ACA Then
				Me.Text = "Affordable Care Act Form Instructions"
				pnlACA.Enabled = True
				pnlACA.Visible = True
				pnlACA.Left = 10
				pnLaserLink.Left = 540
				pnTFP.Left = 540
				pnLaserLink.Enabled = False
				pnTFP.Enabled = False
				pnLaserLink.Visible = False
				pnTFP.Visible = False
				pnMessage.Top = 125
				pnButtons.Top = 190
				Me.Size = New Size(535, 270)
			End If
		End If

		' Only LaserLink panel options are set here, so under TFP or ACA the pre-selection sits in
		' a hidden panel that the Display handler skips. Any form type not listed falls back to
		' 1099-MISC.
		Select Case SelectedIrsForm
			Case Enums.IrsFormType.MISC1099 : opt1099MISC.Checked = True
			Case Enums.IrsFormType.W2G : optW2G.Checked = True
			Case Enums.IrsFormType.F1098 : opt1098.Checked = True
			Case Enums.IrsFormType.F1098ET : opt1098ET.Checked = True
			Case Enums.IrsFormType.INT1099 : opt1099INT.Checked = True
			Case Enums.IrsFormType.A1099AC : opt1099AC.Checked = True
			Case Enums.IrsFormType.B1099 : opt1099B.Checked = True
			Case Enums.IrsFormType.DIV1099 : opt1099DIV.Checked = True
			Case Enums.IrsFormType.S1099 : opt1099S.Checked = True
			Case Enums.IrsFormType.R1099 : opt1099R.Checked = True
			Case Enums.IrsFormType.W2 : optW2W3.Checked = True
			Case Enums.IrsFormType.F1096 : opt1096.Checked = True
			Case Else : opt1099MISC.Checked = True
		End Select
	End Sub
	''' <summary>
	''' Opens the PDF reader download page through the same helper used for the instruction files.
	''' </summary>
	Private Sub lbAdobeReader_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbAdobeReader.LinkClicked
		Call WebApiCall.OpenSite("http://get.adobe.com/reader")
	End Sub
#End Region

End Class
