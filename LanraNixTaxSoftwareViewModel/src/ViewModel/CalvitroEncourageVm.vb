' CalvitroEncourageVm: "do not show again" of the e-file pop-up after printing.
Imports System
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class CalvitroEncourageVm
        Public Sub UpdateCalvitroPopUp()
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET IsCalvitroPopUp = 1;", Nothing)
        End Sub
    End Class
End Namespace
