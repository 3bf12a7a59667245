Partial Class FormGSM_4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents frmLongStat As System.Windows.Forms.GroupBox
    Public WithEvents txtLongStatBin7 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin6 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin5 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin4 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin3 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin2 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin1 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin0 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatHex0 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatData As System.Windows.Forms.TextBox
    Public WithEvents cmdLongStat As System.Windows.Forms.Button
    Public WithEvents cmdClearLongStat As System.Windows.Forms.Button
    Public WithEvents ComboLongStat As System.Windows.Forms.ComboBox
    Public WithEvents lblLongStatusMode As System.Windows.Forms.Label
    Public WithEvents lblLongStatusByte7 As System.Windows.Forms.Label
    Public WithEvents lblLongStatusByte0 As System.Windows.Forms.Label
    Public WithEvents lblLongStatusByte1 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lblLongStatData As System.Windows.Forms.Label
    Public WithEvents lblSABit As System.Windows.Forms.Label
    Public WithEvents lblTraffChanBit As System.Windows.Forms.Label
    Friend WithEvents LabelDefaultFileStartRecord As System.Windows.Forms.Label
    Friend WithEvents LabelDefaultFileStopRecord As System.Windows.Forms.Label
    Friend WithEvents LabelDefaultFileItemStatus As System.Windows.Forms.Label
    Friend WithEvents GroupBoxRDWR_REG As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
