Partial Friend Class FormCDMA1X_P2K_Tests1 
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdInitHarness As System.Windows.Forms.Button
    Public WithEvents cmdOption2Low As System.Windows.Forms.Button
    Public WithEvents cmdOption1Low As System.Windows.Forms.Button
    Public WithEvents cmdDSRLow As System.Windows.Forms.Button
    Public WithEvents cmdDTRLow As System.Windows.Forms.Button
    Public WithEvents cmdRILow As System.Windows.Forms.Button
    Public WithEvents cmdDCDLow As System.Windows.Forms.Button
    Public WithEvents cmdCTSLow As System.Windows.Forms.Button
    Public WithEvents cmdSWBLow As System.Windows.Forms.Button
    Public WithEvents cmdOption2High As System.Windows.Forms.Button
    Public WithEvents cmdOption1High As System.Windows.Forms.Button
    Public WithEvents cmdDSRHigh As System.Windows.Forms.Button
    Public WithEvents cmdDTRHigh As System.Windows.Forms.Button
    Public WithEvents cmdRIHigh As System.Windows.Forms.Button
    Public WithEvents cmdDCDHigh As System.Windows.Forms.Button
    Public WithEvents cmdCTSHigh As System.Windows.Forms.Button
    Public WithEvents cmdSWBHigh As System.Windows.Forms.Button
    Public WithEvents frmCEBUS As System.Windows.Forms.GroupBox
    Public WithEvents cmdDSRStart As System.Windows.Forms.Button
    Public WithEvents cmdDSRStop As System.Windows.Forms.Button
    Public WithEvents txtDSRState As System.Windows.Forms.TextBox
    Public WithEvents lblDSRState As System.Windows.Forms.Label
    Public WithEvents frmDSRPoll As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxLimSet As System.Windows.Forms.Button
    Public WithEvents cmdTxLimBumpDown As System.Windows.Forms.Button
    Public WithEvents optTxLim800 As System.Windows.Forms.RadioButton
    Public WithEvents optTxLim1900 As System.Windows.Forms.RadioButton
    Public WithEvents cmdTxLimRead As System.Windows.Forms.Button
    Public WithEvents cmdTxLimBumpUp As System.Windows.Forms.Button
    Public WithEvents opt800Cutback As System.Windows.Forms.RadioButton
    Public WithEvents opt1900Cutback As System.Windows.Forms.RadioButton
    Public WithEvents lblBin0 As System.Windows.Forms.Label
    Public WithEvents lblBin7 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents frmTxLimVsTemp As System.Windows.Forms.GroupBox
    Public WithEvents optPower1900 As System.Windows.Forms.RadioButton
    Public WithEvents optPower800 As System.Windows.Forms.RadioButton
    Public WithEvents txtPowerChan As System.Windows.Forms.TextBox
    Public WithEvents cmdPowerSet As System.Windows.Forms.Button

    Public WithEvents lblPowerChan As System.Windows.Forms.Label
    Public WithEvents frmOpenLoopPower As System.Windows.Forms.GroupBox
    Public WithEvents cmdRestart As System.Windows.Forms.Button
    Public WithEvents frmRestart As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownTxLim_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxLim_0 As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdIGNLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdHKSWLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdAUDINDCLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdIGNHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdHKSWHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdAUDINDCHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdRTSLow6x00 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cmdRTSHigh6x00 As System.Windows.Forms.Button

End Class
