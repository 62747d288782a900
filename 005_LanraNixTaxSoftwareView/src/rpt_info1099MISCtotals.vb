''' <summary>
''' Creating an instance sets up its components by calling InitializeComponent.
''' </summary>
Public Class rpt_info1099MISCtotals

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
