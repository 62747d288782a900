''' <summary>
''' Declares the public class rpt_info1098etotals; this declaration adds no members.
''' </summary>
Public Class rpt_info1098etotals
End Class
