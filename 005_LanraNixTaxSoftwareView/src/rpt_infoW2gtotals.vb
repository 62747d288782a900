''' <summary>
''' Declares a public class; this declaration adds no members or behavior.
''' </summary>
Public Class rpt_infoW2gtotals
End Class
