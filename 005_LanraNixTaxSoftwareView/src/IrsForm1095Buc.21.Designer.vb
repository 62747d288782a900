Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtL30_TIN As TextBox
    Friend WithEvents Panel359 As Panel
    Friend WithEvents Panel66 As Panel
    Friend WithEvents Panel67 As Panel
    Public WithEvents DtpL30_Dob As TextBox
    Friend WithEvents Panel358 As Panel
    Friend WithEvents Panel68 As Panel
    Friend WithEvents chkIs30AllMonths As CheckBox
    Friend WithEvents Panel357 As Panel
    Friend WithEvents Panel69 As Panel
    Friend WithEvents chkIs30Jan As CheckBox
    Friend WithEvents Panel355 As Panel
    Friend WithEvents chkIs30June As CheckBox
    Friend WithEvents Panel356 As Panel
    Friend WithEvents Panel203 As Panel
    Public WithEvents DtpL22_Dob As TextBox
    Friend WithEvents chkIs24Jan As CheckBox
    Friend WithEvents Panel166 As Panel
    Friend WithEvents chkIs20Mar As CheckBox
    Friend WithEvents Panel167 As Panel
    Friend WithEvents chkIs20Feb As CheckBox
    Public WithEvents Label74 As Label
    Friend WithEvents Panel165 As Panel
    Friend WithEvents chkIs20April As CheckBox
    Public WithEvents txtL24_Name As TextBox
    Friend WithEvents Panel163 As Panel
    Friend WithEvents chkIs20July As CheckBox
    Friend WithEvents Panel164 As Panel
    Friend WithEvents chkIs20May As CheckBox
    Public WithEvents txtL24_TIN As TextBox
    Friend WithEvents Panel161 As Panel
    Friend WithEvents chkIs20Aug As CheckBox
    Friend WithEvents Panel162 As Panel
    Friend WithEvents chkIs20Dec As CheckBox
    Public WithEvents DtpL24_Dob As TextBox
    Friend WithEvents Panel159 As Panel
    Friend WithEvents chkIs20Oct As CheckBox
    Friend WithEvents Panel160 As Panel
    Friend WithEvents chkIs20Sep As CheckBox
    Friend WithEvents chkIs24AllMonths As CheckBox
    Friend WithEvents Panel158 As Panel
    Friend WithEvents chkIs20Nov As CheckBox
    Friend WithEvents chkIs23Nov As CheckBox
    Friend WithEvents Panel189 As Panel
End Class
