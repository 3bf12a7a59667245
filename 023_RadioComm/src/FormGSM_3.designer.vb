Partial Class FormGSM_3
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public WithEvents cmdSBSDY_LCK As System.Windows.Forms.Button
    Public WithEvents ComboSBSDY_LCK As System.Windows.Forms.ComboBox
    Public WithEvents lblSBSDY_LCK As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents frmSBSDY_LCK As System.Windows.Forms.GroupBox
    Public WithEvents txtBTPollData As System.Windows.Forms.TextBox
    Public WithEvents lblBTPollData As System.Windows.Forms.Label
    Public WithEvents frmTstCamera As System.Windows.Forms.GroupBox
    Public WithEvents comboCameraOptions As System.Windows.Forms.ComboBox
    Public WithEvents txtCamera As System.Windows.Forms.TextBox
    Public WithEvents cmdTstCamera As System.Windows.Forms.Button
    Public WithEvents txtData As System.Windows.Forms.TextBox
    Public WithEvents lblCamera As System.Windows.Forms.Label
    Public WithEvents lblData As System.Windows.Forms.Label
    Public WithEvents frmWLAN As System.Windows.Forms.GroupBox
    Public WithEvents ComboWLAN As System.Windows.Forms.ComboBox
    Public WithEvents cmdWLANExecute As System.Windows.Forms.Button
    Public WithEvents txtWLANOut As System.Windows.Forms.TextBox
    Public WithEvents txtWLANIn As System.Windows.Forms.TextBox
    Public WithEvents lblWLANIn As System.Windows.Forms.Label
    Public WithEvents lblWLANOut As System.Windows.Forms.Label
    Public WithEvents frmBPGainTable As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetBPGainTable As System.Windows.Forms.Button
    Public WithEvents GroupBoxSWT_RF As System.Windows.Forms.GroupBox
    Public WithEvents ButtonSWT_RFOn As System.Windows.Forms.Button
    Public WithEvents ButtonSWT_RFOff As System.Windows.Forms.Button
    Public WithEvents frmTouchScreen As System.Windows.Forms.GroupBox
    Public WithEvents cmdTouchScreenPosition As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenSetPosition As System.Windows.Forms.Button
    Public WithEvents txtPollTime As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPollOff As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenPollOn As System.Windows.Forms.Button
    Public WithEvents txtTouchScreenPositionY As System.Windows.Forms.TextBox
    Public WithEvents optTouchScreenPositionPixel As System.Windows.Forms.RadioButton
    Public WithEvents optTouchScreenPositionRaw As System.Windows.Forms.RadioButton
    Public WithEvents txtTouchScreenPositionX As System.Windows.Forms.TextBox
    Public WithEvents txtTouchScreenPressure As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPressure As System.Windows.Forms.Button
    Public WithEvents lblPollTime As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionY As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionX As System.Windows.Forms.Label
    Public WithEvents chkWLAN As System.Windows.Forms.CheckBox
    Public WithEvents txtWLANPollData As System.Windows.Forms.TextBox
    Public WithEvents lblWLANPollData As System.Windows.Forms.Label
    Public WithEvents frmLogoFlexVersion As System.Windows.Forms.GroupBox
    Public WithEvents cmdLogoFlexVersion As System.Windows.Forms.Button
    Public WithEvents TextBoxLogoFlexVersion As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDeviceNode As System.Windows.Forms.TextBox
    Public WithEvents frmPKI_DATA_PROVISION As System.Windows.Forms.GroupBox
    Public WithEvents cmdVerifyKeyPairsInternal As System.Windows.Forms.Button
    Public WithEvents txtPKIResponse As System.Windows.Forms.TextBox
    Public WithEvents lblPKIResponse As System.Windows.Forms.Label
    Public WithEvents cmdVerifyKeyPairsNormal As System.Windows.Forms.Button
    Public WithEvents GroupBoxTST_HDD As System.Windows.Forms.GroupBox
    Public WithEvents ButtonTST_HDDSpinDown As System.Windows.Forms.Button
    Public WithEvents ButtonTST_HDDOff As System.Windows.Forms.Button
    Public WithEvents ButtonTST_HDDSpinUp As System.Windows.Forms.Button
    Public WithEvents TextBoxTST_HDDResults As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_HDDGetDiagData As System.Windows.Forms.Button
    Public WithEvents ButtonTST_HDDGetFSStatus As System.Windows.Forms.Button
    Public WithEvents GroupBoxPRG_OTP As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxPRG_OTPAction As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxPRG_OTPFieldParameter As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxPRG_OTPKeyContents As System.Windows.Forms.TextBox
#End Region
End Class
