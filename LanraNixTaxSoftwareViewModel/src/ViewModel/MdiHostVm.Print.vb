' MdiHostVm.Print: whether this edition prints forms, the message when it does not, and the one-time
' e-file reminder before printing.
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Partial Public Class MdiHostVm
        Private _calvitroPopUpShown As Boolean

        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return SoftwareVersion <> ApplicationPermissionEnum.None
            End Get
        End Property

        Public ReadOnly Property PrintAvailable As String
            Get
                Return "Printing tax forms is not available until the software is registered with a product key."
            End Get
        End Property

        ''' <summary>True the first time it is asked in a session, so the e-file reminder shows once.</summary>
        Public Function CheckCalvitroPopUp() As Boolean
            Dim show = Not _calvitroPopUpShown
            _calvitroPopUpShown = True
            Return show
        End Function
    End Class
End Namespace
