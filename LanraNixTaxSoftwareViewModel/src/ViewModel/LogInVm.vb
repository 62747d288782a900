' LogInVm: what the e-file log-in window may change.
Imports System
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class LogInVm
        ''' <summary>Only a QA (TEST) product key's user may store a changed e-mail from the log-in window.</summary>
        Public Function CanUpdateEmail() As Boolean
            Dim key = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetPreparer, Nothing).Tables(0).Rows(0)("ProductKey").ToString()
            Return New MdiHostVm().GetCalviTro1Site(key) <> String.Empty
        End Function
    End Class
End Namespace
