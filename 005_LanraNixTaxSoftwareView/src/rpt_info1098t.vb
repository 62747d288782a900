''' <summary>
''' Declares the public class rpt_info1098t; this declaration adds no members or behavior.
''' </summary>
Public Class rpt_info1098t

End Class
