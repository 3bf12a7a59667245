Partial Class FormKeys
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdKeysJoyDown As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyUp As System.Windows.Forms.Button
    Public WithEvents cmdKeysSoftkeyCenterRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysScrollDown As System.Windows.Forms.Button
    Public WithEvents cmdKeysScrollUp As System.Windows.Forms.Button
    Public WithEvents cmdKeysMenu As System.Windows.Forms.Button
    Public WithEvents cmdKeysSoftkeyRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysSoftkeyLeft As System.Windows.Forms.Button
    Public WithEvents cmdKeysEnd As System.Windows.Forms.Button
    Public WithEvents cmdKeysSend As System.Windows.Forms.Button
    Public WithEvents lblKeysNote As System.Windows.Forms.Label
    Public WithEvents lblKeysMisc As System.Windows.Forms.Label
    Public WithEvents lblKeysHeadset As System.Windows.Forms.Label
    Public WithEvents lblKeysVolume As System.Windows.Forms.Label
    Public WithEvents lblKeysScroll As System.Windows.Forms.Label
    Public WithEvents lblKeysJoystick As System.Windows.Forms.Label
    Public WithEvents frmKeys As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents optPressOnlyReleaseOnly As System.Windows.Forms.RadioButton
    Public WithEvents optPressRelease As System.Windows.Forms.RadioButton
    Public WithEvents cmdKeysVAVR As System.Windows.Forms.Button
    Public WithEvents cmdKEYSSprkPhne As System.Windows.Forms.Button
    Public WithEvents cmdKeyCode As System.Windows.Forms.Button
    Friend WithEvents txtKeyCode As System.Windows.Forms.TextBox
    Public WithEvents cmdKeysJogdialRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysJogdialLeft As System.Windows.Forms.Button
    Public WithEvents lblKeysJogdial As System.Windows.Forms.Label
End Class
