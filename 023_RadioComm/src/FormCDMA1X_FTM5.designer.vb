Partial Class FormCDMA1X_FTM5
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Friend WithEvents lblQofMaskIdFDCC As System.Windows.Forms.Label
    Friend WithEvents txtQofMaskIdFDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblFDCCWalsh As System.Windows.Forms.Label
    Friend WithEvents txtFDCCWalsh As System.Windows.Forms.TextBox
    Friend WithEvents lblILPCEnable As System.Windows.Forms.Label
    Friend WithEvents txtILPCEnable As System.Windows.Forms.TextBox
    Friend WithEvents lblOLPCEnable As System.Windows.Forms.Label
    Friend WithEvents txtOLPCEnable As System.Windows.Forms.TextBox
    Friend WithEvents lblSubChanGainFFC As System.Windows.Forms.Label
    Friend WithEvents txtSubChanGainFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxSetPtFDCC As System.Windows.Forms.Label
    Friend WithEvents txtMaxSetPtFDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblMinSetPtFDCC As System.Windows.Forms.Label
    Friend WithEvents txtMinSetPtFDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblTargetFerFDCC As System.Windows.Forms.Label
    Friend WithEvents txtTargetFerFDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblInitSetPtFDCC As System.Windows.Forms.Label
    Friend WithEvents txtInitSetPtFDCC As System.Windows.Forms.TextBox
    Friend WithEvents cmdAssignFDCC As System.Windows.Forms.Button
    Friend WithEvents lblSubChanGainFDCC As System.Windows.Forms.Label
    Friend WithEvents txtSubChanGainFDCC As System.Windows.Forms.TextBox
    Friend WithEvents frmAssignRDCC As System.Windows.Forms.GroupBox
    Friend WithEvents comboRadioCFGRDCC As System.Windows.Forms.ComboBox
    Friend WithEvents lblFrameOffsetRDCC As System.Windows.Forms.Label
    Friend WithEvents txtFrameOffsetRDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblSchOn As System.Windows.Forms.Label
    Friend WithEvents txtSchOn As System.Windows.Forms.TextBox
    Friend WithEvents lblSchRc As System.Windows.Forms.Label
    Friend WithEvents txtSchRc As System.Windows.Forms.TextBox
    Friend WithEvents lblNumPreamblesRFC As System.Windows.Forms.Label
    Friend WithEvents txtNumPreamblesRFC As System.Windows.Forms.TextBox
    Friend WithEvents lblTxPatternRDCC As System.Windows.Forms.Label
    Friend WithEvents txtTxPatternRDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblNumPreamblesRDCC As System.Windows.Forms.Label
    Friend WithEvents txtNumPreamblesRDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblSchRateRDCC As System.Windows.Forms.Label
    Friend WithEvents txtSchRateRDCC As System.Windows.Forms.TextBox
    Friend WithEvents lblSchTurbo As System.Windows.Forms.Label
    Friend WithEvents txtSchTurbo As System.Windows.Forms.TextBox
    Friend WithEvents lblSchLtuSize As System.Windows.Forms.Label
    Friend WithEvents txtSchLtuSize As System.Windows.Forms.TextBox
    Friend WithEvents cmdAssignRDCC As System.Windows.Forms.Button
    Friend WithEvents lblTotalFrames As System.Windows.Forms.Label
    Friend WithEvents txtTotalFrames As System.Windows.Forms.TextBox
    Friend WithEvents lblFRErrors As System.Windows.Forms.Label
    Friend WithEvents txtFRErrors As System.Windows.Forms.TextBox
    Friend WithEvents lblHRErrors As System.Windows.Forms.Label
    Friend WithEvents txtHRErrors As System.Windows.Forms.TextBox
    Friend WithEvents lblQRErrors As System.Windows.Forms.Label
    Friend WithEvents txtQRErrors As System.Windows.Forms.TextBox
    Friend WithEvents lblERErrors As System.Windows.Forms.Label
    Friend WithEvents txtERErrors As System.Windows.Forms.TextBox
    Friend WithEvents txtERSER As System.Windows.Forms.TextBox
    Friend WithEvents txtQRSER As System.Windows.Forms.TextBox
    Friend WithEvents txtHRSER As System.Windows.Forms.TextBox
    Friend WithEvents txtFRSER As System.Windows.Forms.TextBox
    Friend WithEvents lblSER As System.Windows.Forms.Label
    Friend WithEvents cmdDisableLogging As System.Windows.Forms.Button
    Friend WithEvents cmdEnableLogging As System.Windows.Forms.Button
    Friend WithEvents lblSERRawData As System.Windows.Forms.Label
    Friend WithEvents txtRawSERData As System.Windows.Forms.RichTextBox
    Friend WithEvents chkShowRawData As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblSERErrors As System.Windows.Forms.Label
    Friend WithEvents txtEREnergy As System.Windows.Forms.TextBox
    Friend WithEvents txtQREnergy As System.Windows.Forms.TextBox
    Friend WithEvents txtHREnergy As System.Windows.Forms.TextBox
    Friend WithEvents txtFREnergy As System.Windows.Forms.TextBox
    Friend WithEvents lblRC As System.Windows.Forms.Label
    Friend WithEvents txtRC As System.Windows.Forms.TextBox
    Friend WithEvents lblErrorFrames As System.Windows.Forms.Label
    Friend WithEvents txtErrorFrames As System.Windows.Forms.TextBox
    Friend WithEvents lblFER As System.Windows.Forms.Label
    Friend WithEvents txtFER As System.Windows.Forms.TextBox
    Friend WithEvents lblEnergy As System.Windows.Forms.Label
    Friend WithEvents lblDB As System.Windows.Forms.Label
    Friend WithEvents GroupBoxHandoff As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonHandoffRPC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHandoffOpenLoop As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonHandoff As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHandoff As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxHandoff As System.Windows.Forms.ComboBox
#End Region 'Windows Form Designer generated code

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents grpAcquirePilot As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAcquirePilot As System.Windows.Forms.Button
    Friend WithEvents lblChannel As System.Windows.Forms.Label
    Friend WithEvents groupASGNFFC As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAssignFFC As System.Windows.Forms.Button

End Class
