Partial Public Class FormCDMA1X_FTM9
    Inherits System.Windows.Forms.Form

    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPLNASelectL As System.Windows.Forms.Button
    Public WithEvents ButtonMBPLNASelectLow As System.Windows.Forms.Button
    Public WithEvents ButtonMBPLNASelectHigh As System.Windows.Forms.Button
    Public WithEvents ButtonMBPLNASelectUHF As System.Windows.Forms.Button
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPRFSetAntTune As System.Windows.Forms.Button
    Public WithEvents TextBoxMBPRFSetAntTune As System.Windows.Forms.TextBox
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPSynthLock As System.Windows.Forms.Button
    Public WithEvents TextBoxMBPSynthLock As System.Windows.Forms.TextBox
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPSetLNAEnable As System.Windows.Forms.Button
    Public WithEvents ButtonMBPSetLNADisable As System.Windows.Forms.Button
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPToggleTCXOOn As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPSetGainState As System.Windows.Forms.Button
    Public WithEvents TextBoxMBPSetGainState As System.Windows.Forms.TextBox
    Public WithEvents ButtonMBPPowerDown As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPTunePLL As System.Windows.Forms.Button
    Public WithEvents TextBoxMBPTunePLL As System.Windows.Forms.TextBox
    Public WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPSetAGCDefault As System.Windows.Forms.Button
    Public WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMBPLoadAGCCalChanList As System.Windows.Forms.Button
    Public WithEvents TextBoxMBPLoadAGCCalChanList As System.Windows.Forms.TextBox
    Public WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxMBPLoadRSSICalPointCalPoint As System.Windows.Forms.TextBox
    Public WithEvents TextBoxMBPLoadRSSICalPointAISChan As System.Windows.Forms.TextBox
    Public WithEvents TextBoxMBPLoadRSSICalPointGainState As System.Windows.Forms.TextBox
    Public WithEvents ButtonMBPLoadRSSICalPoint As System.Windows.Forms.Button
    Public WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxMBPRFInitializeFreq As System.Windows.Forms.TextBox
    Public WithEvents ButtonMBPRFInitialize As System.Windows.Forms.Button
    Public WithEvents ComboBoxGetRSSICalPointGainState As System.Windows.Forms.ComboBox
End Class
