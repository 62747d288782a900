' Refreshes the 1094-B and 1096 summary form controls for the selected filer and enables printing
' only when a payer is chosen. When a chosen company has no summary data, each method shows a
' reminder and resets the company combo box to its prompt entry. The 1094-B path also deletes that
' filer's stored 1094-B data first.
Imports System.Data.SQLite
Imports System.Security.Permissions
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports WK = LanraNix.Utilities.View.Winforms
Imports WV = LanraNix.Utilities.ShellUtils


Friend Partial Class DataList
    Inherits Form

    Private Sub Set1094B()
        If SelectedFiler IsNot Nothing Then
            IrsForm1094Bvb1.SetTaxForm(IrsForm1094Bvb1.GetFormType, SelectedFiler.Id, GetFillingMethod())
            ' The 1094-B view model loads only when a real payer is listed and at least one
            ' recipient form is ready for filing.
            If txtCompList.Text <> SelectPayer AndAlso dgvRecipFormsReadyForFiling.RowCount <> 0 Then
                IrsForm1094Bvb1.SetViewModel(SelectedFiler.Id)
                cmdCompPrint.Enabled = True
            Else
                cmdCompPrint.Enabled = False
                ' Index 0 is the prompt entry, so the cleanup and reminder run only after a real
                ' company was picked.
                If cboCompany.SelectedIndex > 0 Then
                    Try
                        Dim del94Param(3) As SQLiteParameter
                        del94Param(1) = New SQLiteParameter("@FilerId", SelectedFiler.Id)
                        DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.Delete1094B, del94Param)
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete 1094-B")
                    End Try
                    MsgBox("No 1094-B information for this company.", MsgBoxStyle.Information, "Reminder")
                    cboCompany.SelectedIndex = 0
                    dgvRecipFormsNotReadyForFiling.Focus()
                    cboCompany.Text = SelectPayer
                End If
            End If
        End If

    End Sub
    Private Sub Set1096()
        IrsForm1096Uc1.GetFormType = String.Empty
        ' A filer Id of 0 is handled the same as having no filer.
        If SelectedFiler IsNot Nothing AndAlso txtCompList.Text <> SelectPayer AndAlso SelectedFiler.Id <> 0 Then
            IrsForm1096Uc1.SetViewModel(SelectedFiler.Id)
            cmdCompPrint.Enabled = True
        Else
            cmdCompPrint.Enabled = False
            If cboCompany.SelectedIndex > 0 Then
                MsgBox("No 1096 information for this company.", MsgBoxStyle.Information, "Reminder")
                cboCompany.SelectedIndex = 0
                dgvRecipFormsNotReadyForFiling.Focus()
                cboCompany.Text = SelectPayer
            End If
        End If
    End Sub
End Class
