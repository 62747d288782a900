Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck

Partial Class MdiHost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so a Handles clause elsewhere in the class can attach to this menu
    ''' item's events.
    ''' </summary>
    Public WithEvents mnuEfiledStatus As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Every IRS form item in the main menu and the popup menu is wired to the single handler
    ''' mnuIrsForm_Click, so that handler has to work out which form was picked from its sender.
    ''' AddHandler does not skip duplicates, so calling this more than once would make each click
    ''' run the handler once per call.
    ''' </summary>
    Public Sub AddEventHandlers()
        AddHandler mnu1096.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1098.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1098E.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1098T.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099A.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099B.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099C.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Div.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099G.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Int.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099misc.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099nec.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099Patr.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099R.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1099S.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu5498.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW2g.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW2.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW3.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW2c.Click, AddressOf mnuIrsForm_Click
        AddHandler mnuW3C.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1095B.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1095C.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1094B.Click, AddressOf mnuIrsForm_Click
        AddHandler mnu1094C.Click, AddressOf mnuIrsForm_Click

        ' add popup menu-only forms
        AddHandler popup1098.Click, AddressOf mnuIrsForm_Click
        ' Popup items get the same handler as their main-menu twins. Either route opens a form the
        ' same way.
        AddHandler popup1098E.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1098T.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099A.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099B.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099C.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Div.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099G.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Int.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Misc.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Nec.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099Patr.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099R.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1099S.Click, AddressOf mnuIrsForm_Click
        AddHandler popup5498.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW2g.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1096.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW2.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW2c.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW3.Click, AddressOf mnuIrsForm_Click
        AddHandler popupW3c.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1095B.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1095C.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1094B.Click, AddressOf mnuIrsForm_Click
        AddHandler popup1094C.Click, AddressOf mnuIrsForm_Click

        ' The edition is detected from the window caption, and the check is case-sensitive. If the
        ' caption is set after this call, the acaMnu items stay unwired.
        If Me.Text.Contains("ACA") Then         'If ACA software
            AddHandler acaMnu1095B.Click, AddressOf mnuIrsForm_Click
            AddHandler acaMnu1095C.Click, AddressOf mnuIrsForm_Click
            AddHandler acaMnu1094B.Click, AddressOf mnuIrsForm_Click
            AddHandler acaMnu1094C.Click, AddressOf mnuIrsForm_Click
        End If

    End Sub

    ''' <summary>
    ''' Looks in the update folder for an installer and returns it only if it passes three checks: a
    ''' hash can be read from its file name, its contents match that hash, and that hash matches the
    ''' file name the update server reports as the newest version. A rejected file is moved to temp,
    ''' or deleted if its contents fail the hash check. Any exception, such as a missing folder, is
    ''' swallowed, and the function then returns Nothing.
    ''' </summary>
    Public Function CheckUpdaterOnStart() As IO.FileInfo
        Dim fi As IO.FileInfo = Nothing
        Try
            Dim updaterFile As IO.FileInfo = Nothing
            Dim di As New IO.DirectoryInfo(ViewModel.BaseVm.UpdateFolderPath)
            ' Extensions are lowercased before comparing, so a file ending in ".MSI" or ".Exe"
            ' also counts as an installer.
            If di.GetFiles.Where(
                    Function(file)
                        Return file.Extension.ToLower = ".msi" OrElse file.Extension.ToLower = ".exe"
                    End Function).Count > 0 Then
                ' Only the first match in the listing is examined. Any other installers in the
                ' folder are left where they are.
                updaterFile = di.GetFiles.Where(
                    Function(file)
                        Return file.Extension.ToLower = ".msi" OrElse file.Extension.ToLower = ".exe"
                    End Function).ElementAtOrDefault(0)
                Dim md5 = GetMd5FromFileName(updaterFile.Name)
                ' A file name that yields no hash cannot be verified, so the file is moved aside
                ' instead of being used.
                If Not String.IsNullOrEmpty(md5) Then
                    ' A contents mismatch deletes the file outright, unlike the other rejections,
                    ' which only move it.
                    If DataEncryption.CheckMd5(updaterFile.FullName, md5) Then
                        Dim check As New UpdateChecker(GetCurrentVersion(), GetProductId())
                        check.CheckNewVersion()
                        ' An empty NewVersionFile means the server reported no newer version, so
                        ' the local installer is moved aside.
                        If Not String.IsNullOrEmpty(check.NewVersionFile) Then
                            ' The two hashes are equal when the server's file name carries the
                            ' same hash as the local file's name, so the installer on disk matches
                            ' the build the server offers.
                            If Not String.IsNullOrEmpty(check.NewVersionFile) AndAlso md5 = (GetMd5FromFileName(check.NewVersionFile)) Then
                                fi = updaterFile
                            Else
                                MoveUpdaterToTemp(updaterFile)
                            End If
                        Else
                            MoveUpdaterToTemp(updaterFile)
                        End If
                    Else
                        updaterFile.Delete()
                    End If
                Else
                    MoveUpdaterToTemp(updaterFile)
                End If

            End If
            ' Assigning to the function name sets the return value. If an exception skips this
            ' line, the result stays Nothing.
            CheckUpdaterOnStart = fi
        Catch ex As Exception

        End Try

    End Function
End Class
