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

    Friend WithEvents frmTST_MMC As System.Windows.Forms.GroupBox
    Friend WithEvents txtTST_MMCData As System.Windows.Forms.TextBox
    Friend WithEvents cmdTST_MMC As System.Windows.Forms.Button
    Friend WithEvents ComboTST_MMC As System.Windows.Forms.ComboBox
    Friend WithEvents lblTST_MMCData As System.Windows.Forms.Label
    Friend WithEvents frmBT As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBTTCIParm As System.Windows.Forms.ComboBox
    Friend WithEvents txtBTDataToRadio As System.Windows.Forms.TextBox
    Friend WithEvents txtBTDataFromRadio As System.Windows.Forms.TextBox
    Friend WithEvents cmdBTExecute As System.Windows.Forms.Button
    Friend WithEvents chkBlueTooth As System.Windows.Forms.CheckBox
    Friend WithEvents lblBTDataFromRadio As System.Windows.Forms.Label
    Friend WithEvents lblBTParam As System.Windows.Forms.Label
    Friend WithEvents lblBTDataToRadio As System.Windows.Forms.Label
    Friend WithEvents frmRD_IC As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRD_IC As System.Windows.Forms.Button
    Friend WithEvents frmCALL As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCALLEnd As System.Windows.Forms.Button
    Friend WithEvents cmdCALLPlace As System.Windows.Forms.Button
    Friend WithEvents frmKJAVA As System.Windows.Forms.GroupBox
    Friend WithEvents txtKJAVAData As System.Windows.Forms.TextBox
    Friend WithEvents txtKJAVAStatus As System.Windows.Forms.TextBox
    Friend WithEvents comboKJAVA As System.Windows.Forms.ComboBox
    Friend WithEvents cmdKJAVA As System.Windows.Forms.Button
    Friend WithEvents lblKJAVAResultStatus As System.Windows.Forms.Label
    Friend WithEvents lblKJAVA As System.Windows.Forms.Label
    Friend WithEvents frmHibernate As System.Windows.Forms.GroupBox
    Friend WithEvents cmdHibernate As System.Windows.Forms.Button
    Friend WithEvents txtSBSDYData As System.Windows.Forms.TextBox
    Friend WithEvents txtSBSDYStatus As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
