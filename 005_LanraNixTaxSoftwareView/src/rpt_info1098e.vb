''' <summary>
''' Declares a public class; this declaration adds no fields, properties or methods.
''' </summary>
Public Class rpt_info1098e
End Class
