''' <summary>
''' Declares a public class whose body here is empty, adding no members.
''' </summary>
Public Class rpt_info5498totals

End Class
