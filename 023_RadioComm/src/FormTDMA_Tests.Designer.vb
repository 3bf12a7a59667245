Partial Friend Class FormTDMA_Tests
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents cmdDSRStart As System.Windows.Forms.Button
    Public WithEvents cmdDSRStop As System.Windows.Forms.Button
    Public WithEvents txtDSRState As System.Windows.Forms.TextBox
    Public WithEvents lblDSRState As System.Windows.Forms.Label
    Public WithEvents frmDSRPoll As System.Windows.Forms.GroupBox
    Public WithEvents cmdAudioInLow As System.Windows.Forms.Button
    Public WithEvents cmdOption2Low As System.Windows.Forms.Button
    Public WithEvents cmdOption1Low As System.Windows.Forms.Button
    Public WithEvents cmdDSRLow As System.Windows.Forms.Button
    Public WithEvents cmdDTRLow As System.Windows.Forms.Button
    Public WithEvents cmdRILow As System.Windows.Forms.Button
    Public WithEvents cmdDCDLow As System.Windows.Forms.Button
    Public WithEvents cmdCTSLow As System.Windows.Forms.Button
    Public WithEvents cmdAudioInHigh As System.Windows.Forms.Button
    Public WithEvents cmdOption2High As System.Windows.Forms.Button
    Public WithEvents cmdOption1High As System.Windows.Forms.Button
    Public WithEvents cmdDSRHigh As System.Windows.Forms.Button
    Public WithEvents cmdDTRHigh As System.Windows.Forms.Button
    Public WithEvents cmdRIHigh As System.Windows.Forms.Button
    Public WithEvents cmdDCDHigh As System.Windows.Forms.Button
    Public WithEvents cmdCTSHigh As System.Windows.Forms.Button
    Public WithEvents cmdSWBPHigh As System.Windows.Forms.Button
    Public WithEvents cmdSWBPLow As System.Windows.Forms.Button
    Public WithEvents frmCEBUS As System.Windows.Forms.GroupBox
    Public WithEvents lblCDMATests As System.Windows.Forms.Label
#End Region 
End Class
