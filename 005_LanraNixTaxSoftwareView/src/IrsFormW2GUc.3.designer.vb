Partial Class IrsFormW2GUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtWindowTaxId As TextBox
    Public WithEvents txtFilerName1 As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents Label32 As Label
    Public WithEvents Label7 As Label
    Public WithEvents Label46 As Label
    Public WithEvents Label45 As Label
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents Label51 As Label
    Public WithEvents lblInstruction As Label
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents Label41 As Label
    Public WithEvents Label59 As Label
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents Label42 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label37 As Label
    Public WithEvents txtFilerName2 As TextBox
    Public WithEvents Label38 As Label
    Public WithEvents txtFederalNum As TextBox
    Public WithEvents Label39 As Label
    Public WithEvents Label17 As Label
    Public WithEvents Label20 As Label
    Public WithEvents Label57 As Label
    Public WithEvents Label34 As Label
    Public WithEvents Label33 As Label
    Public WithEvents Label18 As Label
    Public WithEvents txtWindowNumber As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents Label21 As Label
    Public WithEvents Label5 As Label
    Public WithEvents txtLocalTaxWithheld As TextBox
    Public WithEvents txtAmtReportWinnings As TextBox
    Public WithEvents Label25 As Label
    Public WithEvents Label9 As Label
    Public WithEvents Label24_0 As Label
    Public WithEvents lbNotice As Label
End Class
