Partial Friend Class FormCDMA1X_FTM_Tests1
    Inherits System.Windows.Forms.Form

    Public WithEvents lblRxAudLev As System.Windows.Forms.Label
    Public WithEvents lblTxAudLev As System.Windows.Forms.Label
    Public WithEvents lblTxFSG As System.Windows.Forms.Label
    Public WithEvents lblAudioChannel As System.Windows.Forms.Label
    Public WithEvents frmAudioTests As System.Windows.Forms.GroupBox
End Class
