' Backs the Form 5498 entry control. It copies the first filer row into the recipient's parent
' filer model and the filer text boxes, and it limits what the box-code and date fields accept as
' they are typed. It tidies two-character codes when their fields lose focus. Voiding and
' correcting share one flow: ticking void calls CanDelete, which either deletes the record, turns
' the form into a correction through ResetTaxDataForCorrection, or reverts the void tick.
' CanDelete and the correction checkbox also set each other's checked state, so the order of those
' calls matters.
Imports System.Text.RegularExpressions
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm5498Uc
   Inherits UserControl

#Region "Global Variables"
#End Region

   '2024 NEW

#Region "User Control Event"
   '2024 NEW
   Private Sub FillPayerData()
      ' Creates the recipient model and its parent filer on demand, so the writes below never run
      ' against a missing object.
      If Vm.CurrRecipientVm Is Nothing Then
         Vm.CurrRecipientVm = New RecipientVm
      End If
      ' Only the first filer row is read. When the table is empty, every filer field on screen
      ' keeps its previous value.
      If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
         If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
            Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
         End If
         ' The tax id is stored encrypted, so it is decrypted before it reaches the model and the
         ' visible field.
         Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
         Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
         txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
         ' The two entity name parts are joined with one space, so the field ends with a trailing
         ' space when EntityName2 is empty.
         txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
         Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
         txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
         Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
         txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
         Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
         Dim cntryName As String
         ' UCase makes the test ignore case, so a stored "us" also counts as domestic. For
         ' "Austin", "TX", "US", "78701" the line reads "Austin, TX 78701". A foreign code puts
         ' the looked-up country name between the state and the postal code, with a comma on each
         ' side.
         If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
            cntryName = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) + ", "
         Else
            cntryName = " "
         End If
         txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & cntryName & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

         ' The phone sub-model is created lazily, in the same way as the filer model above.
         If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
            Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
         End If
         Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
         txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
         ' The contact person and filer id go only to the model, where later saving or lookups can
         ' read them; no text box shows them.
         Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
      End If

   End Sub
#Region "Reset Form Data"
   ''' <summary>
   ''' Clears only the recipient's name, federal number and address text boxes. Filer fields and the
   ''' view model are left untouched.
   ''' </summary>
   Private Sub ResetOnlyRecipientData()
      txtRecipientNameFirst.Text = String.Empty
      txtRecipientNameMiddleInitial.Text = String.Empty
      txtRecipientNameLast.Text = String.Empty
      txtRecipientNameSuffix.Text = String.Empty
      txtFederalNum.Text = String.Empty
      txtRecipientAddressLine1.Text = String.Empty
      txtRecipientAddressLine2.Text = String.Empty
      txtRecipientAddressCityStateZip.Text = String.Empty
   End Sub

#End Region
   ' 2024 new
   Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
      ' Unticking never asks anything. Ticking runs the full void dialog in CanDelete and reverts
      ' the tick when that returns False.
      If chkIsVoid.Checked Then
         If CanDelete() = False Then
            chkIsVoid.CheckState = CheckState.Unchecked
         End If
      End If
   End Sub

   ' 2024 new
#Region "Special Characters section"
#Region "Code Repayments"
#Region "Click Event"
   ''' <summary>
   ''' The Click, Enter and Leave handlers of each code box show its helper panel only while that
   ''' box is in use.
   ''' </summary>
   Private Sub txtCodeRepayments_Click(sender As Object, e As EventArgs) Handles txtCodeRepayments.Click
      insRepayments.Visible = True
   End Sub
#End Region

#Region "Enter Event"
   Private Sub txtCodeRepayments_Enter(sender As Object, e As EventArgs) Handles txtCodeRepayments.Enter
      insRepayments.Visible = True
   End Sub
#End Region

#Region "Leave Event"
   Private Sub txtCodeRepayments_Leave(sender As Object, e As EventArgs) Handles txtCodeRepayments.Leave
      If Not String.IsNullOrEmpty(txtCodeRepayments.Text) Then
         Dim specialCode As String
         specialCode = txtCodeRepayments.Text
         ' Only two-character entries are reordered by the shared helper. Shorter or longer text
         ' stays exactly as typed.
         If specialCode.Length = 2 Then
            txtCodeRepayments.Text = ExcelUtil.ArrangeCode14Of5498(specialCode)
         End If
      End If
      insRepayments.Visible = False
   End Sub
#End Region
#End Region

#Region "Code Asset"

#Region "Click Event"
   ' 2024 new
   Private Sub txtCodeAsset_Click(sender As Object, e As EventArgs) Handles txtCodeAsset.Click
      insAsset.Visible = True
   End Sub
#End Region

#Region "Enter Event"
   ' 2024 new
   Private Sub txtCodeAsset_Enter(sender As Object, e As EventArgs) Handles txtCodeAsset.Enter
      insAsset.Visible = True
   End Sub
#End Region

#Region "Leave Event"
   ' 2024 new
   Private Sub txtCodeAsset_Leave(sender As Object, e As EventArgs) Handles txtCodeAsset.Leave
      insAsset.Visible = False
   End Sub
#End Region

   ''' <summary>
   ''' In .NET, \b inside a character class matches backspace, so backspace still works alongside
   ''' the listed letters.
   ''' </summary>
   Private Sub txtCodeRepayments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodeRepayments.KeyPress
      'Accepts letters a,b,d,q,r only
      e.Handled = Not New Regex("[abdqr]|[ABDQR\b]").IsMatch(e.KeyChar)
   End Sub

   Private Sub txtCodeAsset_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodeAsset.KeyPress
      'Accepts letters a,b,c,d,e,f,g,h only
      e.Handled = Not New Regex("[abcdefgh]|[ABCDEFGH\b]").IsMatch(e.KeyChar)
   End Sub
#End Region
#Region "Year Postponed"
   ' 2024 new
   Private Sub txtYearPostponed_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYearPostponed.KeyPress
      ' Only numeric characters and Backspace are let through; any other key is swallowed.
      If Not Char.IsNumber(e.KeyChar) AndAlso (e.KeyChar <> ChrW(Keys.Back)) Then
         e.Handled = True
      End If
   End Sub

   Private Sub txtYearPostponed_Leave(sender As Object, e As EventArgs) Handles txtYearPostponed.Leave
   End Sub

#End Region

#Region "Account Number"
   Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
      If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
         ' Trims surrounding spaces when the account number field loses focus, so stray whitespace
         ' is not kept.
         txtAccountNumber.Text = txtAccountNumber.Text.Trim
      End If
   End Sub

#End Region
#Region "IsCorrected Click Event"
   Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
      ' Ticking prepares the tax fields for a correction. Unticking reloads the saved tax data,
      ' but only for a record that already has a transaction id. The tick is then forced off.
      If chkIsCorrected.Checked = True Then
         ResetTaxDataForCorrection()
      Else
         If Not String.IsNullOrEmpty(Vm.TransId) Then
            FillTaxData()
         End If
         chkIsCorrected.CheckState = CheckState.Unchecked
      End If
   End Sub
#End Region
#Region "CodePostponed"

#Region "Click Event"
   Private Sub txtCodePostponed_Click(sender As Object, e As EventArgs) Handles txtCodePostponed.Click
      insPostponed.Visible = True
   End Sub
#End Region

#Region "Enter Event"
   Private Sub txtCodePostponed_Enter(sender As Object, e As EventArgs) Handles txtCodePostponed.Enter
      insPostponed.Visible = True
   End Sub
#End Region

#Region "KeyPress event"
   'Accepts numbers 0-9 letters c,d,e,f,l,p,o,s only
   Private Sub txtCodePostponed_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodePostponed.KeyPress
      ' Unlike the other code boxes, this one also accepts digits and the hyphen, which sits at
      ' the end of the first class and so is a literal.
      e.Handled = Not New Regex("[cdeflpos-]|[CDEFLPOS]|[0-9\b]").IsMatch(e.KeyChar)
   End Sub
#End Region

#Region "Leave Event"
   Private Sub txtCodePostponed_Leave(sender As Object, e As EventArgs) Handles txtCodePostponed.Leave
      If Not String.IsNullOrEmpty(txtCodePostponed.Text) Then
         Dim specialCode As String
         specialCode = txtCodePostponed.Text
         ' Uses the same rule as the repayment code but calls the helper for the other box.
         If specialCode.Length = 2 Then
            txtCodePostponed.Text = ExcelUtil.ArrangeCode13Of5498(specialCode)
         End If
      End If
      insPostponed.Visible = False
   End Sub
#End Region
#End Region

#Region "Filter Type events for Date Picker controls"
   Private Sub dptDateRMD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dptDateRMD.KeyPress
      ' Date typing is limited to digits and Backspace; the slashes are added by the KeyUp handler
      ' below.
      If Not Char.IsNumber(e.KeyChar) AndAlso (e.KeyChar <> ChrW(Keys.Back)) Then
         e.Handled = True
      End If
   End Sub

   Private Sub dptDateRMD_KeyUp(sender As Object, e As KeyEventArgs) Handles dptDateRMD.KeyUp
      ' Add '/' in date as date is typed
      If _changeCode = 8 Or String.IsNullOrEmpty(sender.text) Then Exit Sub
      sender.ForeColor = Color.Black
      ' The slashes are stripped before the digits are counted. Typing "03" gives "03/", and
      ' typing "15" after that gives "03/15/". The caret is then moved to the end so the next
      ' digit goes after the slash.
      Dim charCount As Integer = Replace(sender.text, "/", "").Length
      If charCount = 2 Or charCount = 4 Then
         If sender.text.Substring(sender.text.Length - 1) <> "/" Then
            sender.Text = sender.Text + "/"
            sender.SelectionStart = Len(sender.Text)
         End If
      End If
   End Sub
#End Region
#Region "IsVoid Click Event"
   ''' <summary>
   ''' Returns True only when the record was actually deleted. Every other path unticks void, clears
   ''' frm.IsDeleted and returns False.
   ''' </summary>
   Public Function CanDelete() As Boolean
      Dim frm As DataList = TryCast(ParentForm, DataList)
      CanDelete = True
      ' A form already marked as corrected cannot be voided. The user sees an error and nothing
      ' else is asked.
      If chkIsCorrected.Checked Then
         MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(frm.SelectedIrsForm))
         chkIsVoid.CheckState = CheckState.Unchecked
         CanDelete = False
         frm.IsDeleted = False
      End If
      If CanDelete Then
         ' IsPrinted5498 returns text, so the test compares it with the string "True". Printed
         ' forms get a three-way choice instead of a plain confirmation.
         If Vm.IsPrinted5498(EnumUtil.GetEnumDescription(frm.SelectedIrsForm)) = "True" Then
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(frm.SelectedIrsForm),
                                      MyMsg.FlagType.mlOKCancelYesNo, MyMsg.DefaultButton.mlbtnNo, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
            Select Case StringUtil.RetVar
               ' A No result deletes the record and flags the parent list so it knows a deletion
               ' happened.
               Case MsgBoxResult.No
                  CanDelete = True
                  Delete()
                  frm.IsDeleted = True
               ' A Yes result keeps the record and switches it to a correction. The correction box
               ' is ticked, the tax fields are reset and an explanatory dialog is shown modally.
               Case MsgBoxResult.Yes
                  chkIsVoid.CheckState = CheckState.Unchecked
                  CanDelete = False
                  frm.IsDeleted = False
                  chkIsCorrected.Checked = True
                  ResetTaxDataForCorrection()
                  Dim objCorrected As New CorrectMessage
                  objCorrected.ShowDialog(Me)
               Case Else
                  chkIsVoid.CheckState = CheckState.Unchecked
                  CanDelete = False
                  frm.IsDeleted = False
            End Select
         Else
            ' An unprinted form gets a simpler choice where only a No result deletes; any other
            ' answer keeps the record.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(frm.SelectedIrsForm),
                                      MyMsg.FlagType.mlOKCancelYesNo, MyMsg.DefaultButton.mlbtnCancel, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
            Select Case StringUtil.RetVar
               Case MsgBoxResult.No
                  CanDelete = True
                  Delete()
                  frm.IsDeleted = True
               Case Else
                  chkIsVoid.CheckState = CheckState.Unchecked
                  CanDelete = False
                  frm.IsDeleted = False
            End Select
         End If
      End If
      Return CanDelete
   End Function

#End Region
   Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

   End Sub

#End Region
#End Region
End Class
