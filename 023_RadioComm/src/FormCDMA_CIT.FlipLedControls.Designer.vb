Partial Class FormCDMA_CIT
    Inherits System.Windows.Forms.Form

    Public WithEvents frmTstDisp As System.Windows.Forms.GroupBox
    Public WithEvents cmdVibOff As System.Windows.Forms.Button
    Public WithEvents cmdVibOn As System.Windows.Forms.Button
    Public WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
    Public WithEvents cmdPWROFF As System.Windows.Forms.Button
    Public WithEvents cmdAutoCycleEnable As System.Windows.Forms.Button
    Public WithEvents frmMisc As System.Windows.Forms.GroupBox
    Public WithEvents cmdDisableTone As System.Windows.Forms.Button
    Public WithEvents cmdEnableTone As System.Windows.Forms.Button
    Public WithEvents txtTone As System.Windows.Forms.TextBox
    Public WithEvents lblTone As System.Windows.Forms.Label
    Public WithEvents frmAudTnLst As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetFlipClosed As System.Windows.Forms.Button
    Public WithEvents cmdSetFlipOpen As System.Windows.Forms.Button
    Public WithEvents cmdGetFlipState As System.Windows.Forms.Button
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblFlipState As System.Windows.Forms.Label
    Public WithEvents frmFlip As System.Windows.Forms.GroupBox
    Public WithEvents chkRedGreenAlt As System.Windows.Forms.CheckBox
    Public WithEvents chkGreenLed As System.Windows.Forms.CheckBox
    Public WithEvents chkRedLed As System.Windows.Forms.CheckBox
    Public WithEvents chkCLIDisplay As System.Windows.Forms.CheckBox
    Public WithEvents chkMainDisplay As System.Windows.Forms.CheckBox
    Public WithEvents chkKeypad As System.Windows.Forms.CheckBox
    Public WithEvents frmLeds As System.Windows.Forms.GroupBox
End Class
