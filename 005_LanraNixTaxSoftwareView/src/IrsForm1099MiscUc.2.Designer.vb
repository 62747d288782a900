Partial Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chkIsCorrected As CheckBox
    Friend WithEvents chkIsVoid As CheckBox

    Friend WithEvents chkHasPayerMadeDirectSalesGt5000 As CheckBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtStateIncome2 As TextBox
    Public WithEvents txtStateIncome1 As TextBox
    Public WithEvents txtStateId2 As TextBox
    Public WithEvents txtStateCode2 As TextBox
    Public WithEvents txtPmtExcessGoldenParachute As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents txtStateId1 As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents txtFilerFederalTaxId As TextBox
    Public WithEvents txtRecipientTaxId As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents txtRecipientAddressCityStateCountryPostalCode As TextBox
    Public WithEvents txtRoyalties As TextBox
    Public WithEvents txtPmtMedicalAndHealthCare As TextBox
    Public WithEvents txtFederalTaxWithheld As TextBox
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Public WithEvents txtFishingBoatProceeds As TextBox
    Public WithEvents txtNonEmployeeCompensation As TextBox
    Public WithEvents txtPmtSubstituteInLieuOfDivOrInt As TextBox
    Public WithEvents txtStateCode1 As TextBox

    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents lblInstruction As Label
    Public WithEvents Label42 As Label
    Public WithEvents Label41 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label6 As Label
    Friend WithEvents Panel1 As Panel
    Public WithEvents Label25 As Label
    Public WithEvents Label9 As Label
    Public WithEvents Label24_0 As Label
    Friend WithEvents lblClientId As Label
    Friend WithEvents lbId As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
End Class
