''' <summary>
''' Declares a public class whose body defines no members, fields or methods.
''' </summary>
Public Class rpt_info1099Ctotals

End Class
