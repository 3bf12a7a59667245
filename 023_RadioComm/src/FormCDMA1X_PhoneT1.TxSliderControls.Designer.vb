Partial Class FormCDMA1X_PhoneT1
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdRingerOn As System.Windows.Forms.Button
    Public WithEvents frmRinger As System.Windows.Forms.GroupBox
    Public WithEvents cmdTXOff As System.Windows.Forms.Button
    Public WithEvents cmdTXOn As System.Windows.Forms.Button
    Public WithEvents frmTxOnOff As System.Windows.Forms.GroupBox
    Public WithEvents cmdWaveformCW As System.Windows.Forms.Button
    Public WithEvents cmdWaveformCDMA As System.Windows.Forms.Button
    Public WithEvents frmTXWaveform As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownSetRxComp As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetTxComp As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetRxAGC As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetQOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetIOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetTxAGC As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetTRKLo As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarIOffset As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarQOffset As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarRxAGC As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarTxComp As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarRxComp As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarTxAGC As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarTRKLo As System.Windows.Forms.TrackBar
End Class
