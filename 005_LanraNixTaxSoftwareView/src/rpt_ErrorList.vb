''' <summary>
''' Declares a class whose body is empty, defining no members or behavior.
''' </summary>
Public Class rpt_ErrorList

End Class
