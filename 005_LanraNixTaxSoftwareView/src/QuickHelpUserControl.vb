' Builds the help control's designer-created child controls when it is constructed.
Partial Class QuickHelpUserControl

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
