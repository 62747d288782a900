Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26July As System.Windows.Forms.CheckBox
    Friend WithEvents Panel206 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26May As System.Windows.Forms.CheckBox
    Friend WithEvents Panel207 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26April As System.Windows.Forms.CheckBox
    Friend WithEvents Panel208 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26Mar As System.Windows.Forms.CheckBox
    Friend WithEvents Panel209 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26Feb As System.Windows.Forms.CheckBox
    Friend WithEvents Panel210 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26June As System.Windows.Forms.CheckBox
    Friend WithEvents Panel211 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26Jan As System.Windows.Forms.CheckBox
    Friend WithEvents Panel212 As System.Windows.Forms.Panel
    Friend WithEvents chkIs26AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents Panel213 As System.Windows.Forms.Panel
    Public WithEvents DtpL26_Dob As TextBox
    Friend WithEvents Panel214 As Panel
    Public WithEvents txtL26_TIN As TextBox
    Friend WithEvents Panel215 As Panel
    Public WithEvents txtL26_Name As TextBox
    Public WithEvents Label70 As Label
    Friend WithEvents Panel216 As Panel
    Friend WithEvents chkIs25Nov As CheckBox
    Friend WithEvents Panel141 As Panel
    Public WithEvents Label62 As Label
    Friend WithEvents chkIs26Dec As CheckBox
    Friend WithEvents Panel76 As Panel
    Friend WithEvents chkIs27Mar As CheckBox
    Friend WithEvents Panel77 As Panel
    Friend WithEvents chkIs27Feb As CheckBox
    Friend WithEvents Panel78 As Panel
    Friend WithEvents chkIs27June As CheckBox
    Friend WithEvents Panel79 As Panel
    Friend WithEvents chkIs27Jan As CheckBox
    Friend WithEvents Panel80 As Panel
    Friend WithEvents chkIs27AllMonths As CheckBox
    Friend WithEvents Panel81 As Panel
    Public WithEvents DtpL27_Dob As TextBox
    Friend WithEvents Panel82 As Panel
    Public WithEvents txtL27_TIN As TextBox
    Friend WithEvents Panel83 As Panel
    Public WithEvents txtL27_Name As TextBox
    Public WithEvents Label68 As Label
    Friend WithEvents Panel217 As Panel
    Friend WithEvents chkIs25Oct As CheckBox
    Friend WithEvents Panel85 As Panel

End Class
