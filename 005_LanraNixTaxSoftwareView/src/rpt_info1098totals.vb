''' <summary>
''' Declares a public class with no fields, properties, methods or events.
''' </summary>
Public Class rpt_info1098totals

End Class
