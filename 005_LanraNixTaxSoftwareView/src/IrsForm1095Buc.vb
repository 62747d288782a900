' Designer-generated part of a Windows Forms user control, holding its component container and
' four private integer state fields.
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Private property declarations"

    ''' <summary>
    ''' Like the three fields below, this integer starts at zero until some code assigns it.
    ''' </summary>
    Private _changeCode As Integer

    Private _readyFillNum As Integer

    Private _fillNum As Integer

    Private _payerId As Integer

#End Region

End Class
