''' <summary>
''' Declares a public class whose body defines no members or behavior.
''' </summary>
Public Class rpt_info1099int

End Class
