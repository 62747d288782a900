Partial Class TaxPrint
    Inherits System.Windows.Forms.Form

    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblLine As System.Windows.Forms.Label
    Public WithEvents fraAlign As System.Windows.Forms.GroupBox
    Public WithEvents txtRecipId As System.Windows.Forms.TextBox
    Public WithEvents txtID As System.Windows.Forms.TextBox
    Public WithEvents lstPayees As System.Windows.Forms.ListBox
    Public WithEvents cboSort As System.Windows.Forms.ComboBox
    Public WithEvents cboPayer As System.Windows.Forms.ComboBox
    Public WithEvents opt1094C As System.Windows.Forms.RadioButton
    Public WithEvents opt1094B As System.Windows.Forms.RadioButton
    Public WithEvents opt1095C As System.Windows.Forms.RadioButton
    Public WithEvents opt1095B As System.Windows.Forms.RadioButton
    Public WithEvents opt98 As System.Windows.Forms.RadioButton
    Public WithEvents opt3921 As System.Windows.Forms.RadioButton
    Public WithEvents opt3922 As System.Windows.Forms.RadioButton
    Public WithEvents opt5498ESA As System.Windows.Forms.RadioButton
    Public WithEvents optW2G As System.Windows.Forms.RadioButton
    Public WithEvents opt5498 As System.Windows.Forms.RadioButton
    Public WithEvents opt98T As System.Windows.Forms.RadioButton
    Public WithEvents opt98E As System.Windows.Forms.RadioButton
    Public WithEvents opt5498MSA As System.Windows.Forms.RadioButton
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents txtLink As System.Windows.Forms.TextBox
    Public WithEvents lstSSN As System.Windows.Forms.ListBox
    Public WithEvents cboState3C As System.Windows.Forms.ComboBox
    Public WithEvents cboYear As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblYear As System.Windows.Forms.Label
    Public WithEvents fraYear As System.Windows.Forms.GroupBox
    Public WithEvents cboYearW2C As System.Windows.Forms.ComboBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents fraYearW2C As System.Windows.Forms.GroupBox
    Public WithEvents chkSecondForm As System.Windows.Forms.CheckBox
    Public WithEvents lblTopList As System.Windows.Forms.Label
    Public WithEvents lblBottomList As System.Windows.Forms.Label
    Public WithEvents lbMoveRecipient As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents lblAnalysis As System.Windows.Forms.Label
    Public WithEvents lblCount As System.Windows.Forms.Label
    Public WithEvents lblMessage As System.Windows.Forms.Label
    Public WithEvents lbSort As System.Windows.Forms.Label
    Public WithEvents lbPayer As System.Windows.Forms.Label
End Class
