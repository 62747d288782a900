Imports System.Reflection
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.View

''' <summary>The main window, shown behind its product-key gate (its Load is left out), and the dialogs its menus open.</summary>
Public Class MainWindowTests

    ''' <summary>Under Mono a dialog that disposed itself from its own button never raised FormClosed, where Mono enables
    ''' again the windows ShowDialog disabled, so the main window stayed disabled. A watchdog ends a modal loop that does
    ''' not return within a few seconds, so the test fails rather than hangs.</summary>
    <Fact>
    Public Sub DeadlinesClosedByItsOwnButton_GivesTheMainWindowBack()
        Using db As New ProgramDatabase(), host As New MdiHost()
            Dim load = GetType(MdiHost).GetMethod("FrmMain_Load", BindingFlags.NonPublic Or BindingFlags.Instance)
            GetType(Form).GetEvent("Load").RemoveEventHandler(host, [Delegate].CreateDelegate(GetType(EventHandler), host, load))
            host.CurrMdiHostVm.TaxSoftware = BaseVm.SoftwareTitle()   ' as FrmMain_Load sets it
            host.Show()
            Dim ticks = 0, hostEnabledWhileShown = True
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ticks += 1
                                       Dim dialog = Application.OpenForms.OfType(Of DeadLines)().FirstOrDefault(Function(f) f.Visible)
                                       If dialog IsNot Nothing Then
                                           hostEnabledWhileShown = host.Enabled
                                           dialog.cmdClose.PerformClick()
                                       ElseIf ticks = 50 Then
                                           Application.ExitThread()
                                       End If
                                   End Sub
            timer.Start()
            host.mnuDeadlines.PerformClick()
            timer.Stop()
            Assert.False(hostEnabledWhileShown)
            Assert.True(ticks < 50, "ShowDialog did not return after the dialog's Close button")
            Assert.True(host.Enabled)
        End Using
    End Sub

End Class
