' OptionToCalvitroVm: records the answer to the offer to export payers and recipients to the e-file site.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class OptionToCalvitroVm
        Public Sub UpdateOptionToCalvitro(answer As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET OptionToCalvitro = @option;", {New SQLiteParameter("@option", answer)})
        End Sub
    End Class
End Namespace
