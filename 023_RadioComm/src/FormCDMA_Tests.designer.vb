Partial Class FormCDMA_Tests
    Inherits System.Windows.Forms.Form

    Public WithEvents LineRXAudio As System.Windows.Forms.Label
    Public WithEvents frmRXAudio As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupSATDev As System.Windows.Forms.Button
    Public WithEvents cmdSetSATGain As System.Windows.Forms.Button
    Public WithEvents LineSATDev As System.Windows.Forms.Label
    Public WithEvents frmSATDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetDTMFGain As System.Windows.Forms.Button
    Public WithEvents cmdSetupDTMFDev As System.Windows.Forms.Button
    Public WithEvents LineDTMFDev As System.Windows.Forms.Label
    Public WithEvents frmDTMFDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupSTDev As System.Windows.Forms.Button
    Public WithEvents cmdSetSTGain As System.Windows.Forms.Button
    Public WithEvents LineSTDev As System.Windows.Forms.Label
    Public WithEvents frmSTDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetMicAudioGain As System.Windows.Forms.Button
    Public WithEvents cmdSetupMicAudioDev As System.Windows.Forms.Button
    Public WithEvents LineMicAudioDev As System.Windows.Forms.Label
    Public WithEvents frmMicAudioDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupMaxDev As System.Windows.Forms.Button
    Public WithEvents cmdSetModGain As System.Windows.Forms.Button
    Public WithEvents LineMaxDev As System.Windows.Forms.Label
    Public WithEvents frmMaxDev As System.Windows.Forms.GroupBox
    Public WithEvents txtAudioChannel As System.Windows.Forms.TextBox
    Public WithEvents lblAudioChannel As System.Windows.Forms.Label
    Public WithEvents frmAudioTests As System.Windows.Forms.GroupBox
    Public WithEvents lblCDMATests As System.Windows.Forms.Label
    Friend WithEvents UpDownSetModGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetMicAudioGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetSTGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetDTMFGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetSATGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetRXAudioGain As System.Windows.Forms.NumericUpDown
End Class
