' MdiHostVm: the Excel import's help topic.
Namespace ViewModel
    Partial Public Class MdiHostVm
        Public ReadOnly Property ExcelImportHelpTopic As Object
            Get
                Return "Import.htm"
            End Get
        End Property
    End Class
End Namespace
