Partial Class FormCDMA1X_FTM12
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdGetHDETFromSweep As System.Windows.Forms.Button
    Public WithEvents frmHDETTracking As System.Windows.Forms.GroupBox
    Public WithEvents cmdDisableHDETTracking As System.Windows.Forms.Button
    Public WithEvents txtHDETTracking As System.Windows.Forms.TextBox
    Public WithEvents cmdSetHDETTracking As System.Windows.Forms.Button
    Public WithEvents GroupBoxFTM_SET_SECONDARY_CHAIN As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDisabled As System.Windows.Forms.Button
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINDiversity As System.Windows.Forms.Button
    Public WithEvents txtTestGetCDMAIM2S As System.Windows.Forms.TextBox
    Public WithEvents lblTestGetCDMAIM2S As System.Windows.Forms.Label
    Public WithEvents cmdTestGetCDMAIM2WSupp As System.Windows.Forms.Button
    Public WithEvents GroupBoxFTM_SET_SECONDARY_CHAINCallMode As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINCallModeSecondaryOnly As System.Windows.Forms.Button
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDoDCCal As System.Windows.Forms.Button
    Public WithEvents ButtonTxSweepCalSetStepSize As System.Windows.Forms.Button
    Public WithEvents txtPDMStep As System.Windows.Forms.TextBox
    Public WithEvents lblPDMStep As System.Windows.Forms.Label
    Public WithEvents ButtonFTM_SET_SECONDARY_CHAINCallModePrimaryOnly As System.Windows.Forms.Button
End Class
