''' <summary>
''' Declares an empty public class with no members, fields or behavior.
''' </summary>
Public Class rpt_info99a

End Class
