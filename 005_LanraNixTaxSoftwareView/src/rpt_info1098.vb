''' <summary>
''' Declares a public class with no members, state or behavior of its own.
''' </summary>
Public Class rpt_info1098

End Class
