''' <summary>
''' Builds the instance by running InitializeComponent when constructed, with no other setup.
''' </summary>
Public Class rpt_info1099Atotals

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
