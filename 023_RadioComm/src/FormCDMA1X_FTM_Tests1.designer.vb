Partial Friend Class FormCDMA1X_FTM_Tests1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents txtPDM As System.Windows.Forms.TextBox
    Public WithEvents txtAudioChannel As System.Windows.Forms.TextBox
    Public WithEvents cmdSetupMicDev As System.Windows.Forms.Button
    Public WithEvents lblMaxDevAudLev As System.Windows.Forms.Label
    Public WithEvents LineMaxDev As System.Windows.Forms.Label
    Public WithEvents frmMicDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupSTDev As System.Windows.Forms.Button
    Public WithEvents LineSTDev As System.Windows.Forms.Label
    Public WithEvents frmSTDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupDTMFDev As System.Windows.Forms.Button
    Public WithEvents lblDTMFDevLev As System.Windows.Forms.Label
    Public WithEvents LineDTMFDev As System.Windows.Forms.Label
    Public WithEvents frmDTMFDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupSATDev As System.Windows.Forms.Button
    Public WithEvents lblSATDevLev As System.Windows.Forms.Label
    Public WithEvents LineSATDev As System.Windows.Forms.Label
    Public WithEvents frmSATDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupRXAudio As System.Windows.Forms.Button
    Public WithEvents lblRxAudioLev As System.Windows.Forms.Label
    Public WithEvents LineRXAudio As System.Windows.Forms.Label
    Public WithEvents frmRXAudio As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxHum As System.Windows.Forms.Button
    Public WithEvents frmTxHum As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxResponse As System.Windows.Forms.Button
    Public WithEvents frmTxResponse As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxDistortion As System.Windows.Forms.Button
    Public WithEvents frmTxDistortion As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxMute2 As System.Windows.Forms.Button
    Public WithEvents cmdTxMute1 As System.Windows.Forms.Button
    Public WithEvents frmTxMute As System.Windows.Forms.GroupBox
    Public WithEvents cmdSinad As System.Windows.Forms.Button
    Public WithEvents frmSinad As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxHum As System.Windows.Forms.Button
    Public WithEvents frmRXHum As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxResponse As System.Windows.Forms.Button
    Public WithEvents frmRXResponse As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxDistortion As System.Windows.Forms.Button
    Public WithEvents frmRxDistortion As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxMute2 As System.Windows.Forms.Button
    Public WithEvents cmdRxMute1 As System.Windows.Forms.Button
    Public WithEvents frmRxMute As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPSSINAD As System.Windows.Forms.Button
    Public WithEvents frmGPSSINAD As System.Windows.Forms.GroupBox
    Public WithEvents lblFSG As System.Windows.Forms.Label
    Public WithEvents lblTrackLoAdj As System.Windows.Forms.Label
    Public WithEvents lblPDM As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents lblTxPDM As System.Windows.Forms.Label
    Friend WithEvents UpDownFSG As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxFSG As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTxAudLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownMicDevAudLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDTMFDevLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSATDevLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownRxAudioLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownRxAudLev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTrackLoAdj As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UpDownTxPDM As System.Windows.Forms.NumericUpDown
End Class
