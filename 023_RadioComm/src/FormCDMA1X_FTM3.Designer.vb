Partial Class FormCDMA1X_FTM3
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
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
    Public WithEvents cmdSetTxCont As System.Windows.Forms.Button
    Public WithEvents comboSetTxCont As System.Windows.Forms.ComboBox
    Public WithEvents lblTxDataSourceCont As System.Windows.Forms.Label
    Public WithEvents frmSetTxCont As System.Windows.Forms.GroupBox
    Public WithEvents txtFile As System.Windows.Forms.TextBox
    Public WithEvents cmdBrowseFile As System.Windows.Forms.Button
    Public WithEvents cmdSetPAProfile As System.Windows.Forms.Button
    Public WithEvents lblPAprofile As System.Windows.Forms.Label
    Public WithEvents frmSetPAProfile As System.Windows.Forms.GroupBox
    Public WithEvents txtBurstLength As System.Windows.Forms.TextBox
    Public WithEvents txtGBBitTrail As System.Windows.Forms.TextBox
    Public WithEvents txtGBBitLead As System.Windows.Forms.TextBox
    Public WithEvents txtOSRate As System.Windows.Forms.TextBox
    Public WithEvents chkGBBitPol As System.Windows.Forms.CheckBox
    Public WithEvents chkSpectralInversion As System.Windows.Forms.CheckBox
    Public WithEvents chkIQSel As System.Windows.Forms.CheckBox
    Public WithEvents chkUseRotator As System.Windows.Forms.CheckBox
    Public WithEvents chkContModulatorEnable As System.Windows.Forms.CheckBox
    Public WithEvents cmdConfigMod As System.Windows.Forms.Button
    Public WithEvents txtGDBitBursts As System.Windows.Forms.TextBox
    Public WithEvents lblBurstLength As System.Windows.Forms.Label
    Public WithEvents lblGBBitTrail As System.Windows.Forms.Label
    Public WithEvents lblGBBitLead As System.Windows.Forms.Label
    Public WithEvents lblOSRate As System.Windows.Forms.Label
    Public WithEvents lblGDBitBursts As System.Windows.Forms.Label
    Public WithEvents frmConfigModulator As System.Windows.Forms.GroupBox
    Public WithEvents txtPADacInput As System.Windows.Forms.TextBox
    Public WithEvents cmdSetPADacInput As System.Windows.Forms.Button
    Public WithEvents lblDacInput As System.Windows.Forms.Label
    Public WithEvents frmSetPADacInput As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetPAStopLevel As System.Windows.Forms.Button
    Public WithEvents txtStopPADelta As System.Windows.Forms.TextBox
    Public WithEvents lblStopPADelta As System.Windows.Forms.Label
    Public WithEvents frmSetPAStopDelta As System.Windows.Forms.GroupBox
    Public WithEvents txtStartPADelta As System.Windows.Forms.TextBox
    Public WithEvents cmdSetPAStartLevel As System.Windows.Forms.Button
    Public WithEvents lblStartPADelta As System.Windows.Forms.Label
    Public WithEvents frmSetPAStartDelta As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetTxLevel As System.Windows.Forms.Button
    Public WithEvents comboSetTxLevel As System.Windows.Forms.ComboBox
    Public WithEvents frmSetTxLevel As System.Windows.Forms.GroupBox
    Public WithEvents txtRxSlot As System.Windows.Forms.TextBox
    Public WithEvents cmdSetRxBurst As System.Windows.Forms.Button
    Public WithEvents comboSetRxBurst As System.Windows.Forms.ComboBox
    Public WithEvents lblRxFunction As System.Windows.Forms.Label
    Public WithEvents lblRxSlot As System.Windows.Forms.Label
    Public WithEvents frmSetRxBurst As System.Windows.Forms.GroupBox
    Public WithEvents txtTxTSCIndex As System.Windows.Forms.TextBox
    Public WithEvents comboSetTxBurst As System.Windows.Forms.ComboBox
    Public WithEvents cmdSetTxBurst As System.Windows.Forms.Button
    Public WithEvents lblTxTSCIndex As System.Windows.Forms.Label
    Public WithEvents lblTxDataSource As System.Windows.Forms.Label
    Public WithEvents frmSetTxBurst As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetCAGCRX As System.Windows.Forms.Button
    Public WithEvents txtCAGCRX As System.Windows.Forms.TextBox
    Public WithEvents frmCAGCRX As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetLNARange As System.Windows.Forms.Button
    Public WithEvents comboLNARange As System.Windows.Forms.ComboBox
    Public WithEvents frmLNARange As System.Windows.Forms.GroupBox
    Public WithEvents cmdTXOff As System.Windows.Forms.Button
    Public WithEvents cmdTXOn As System.Windows.Forms.Button
    Public WithEvents frmTxOnOff As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetTRKLo As System.Windows.Forms.Button
    Public WithEvents lblTRKLoMax As System.Windows.Forms.Label
    Public WithEvents lblTRKLoMin As System.Windows.Forms.Label
    Public WithEvents frmTRKLo As System.Windows.Forms.GroupBox
    Public WithEvents frmPDM As System.Windows.Forms.GroupBox
    Public WithEvents UpDownSetTRKLo As System.Windows.Forms.NumericUpDown
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents TextBoxGetIM2GM As System.Windows.Forms.TextBox
    Public WithEvents TextBoxGetIM2Q As System.Windows.Forms.TextBox
    Public WithEvents ButtonGetIM2 As System.Windows.Forms.Button
    Public WithEvents TextBoxGetIM2I As System.Windows.Forms.TextBox
    Public WithEvents txtTxDuration As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonSetRxCont As System.Windows.Forms.Button
    Public WithEvents ComboBoxSetRxCont As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxTxSweepCalDacStart As System.Windows.Forms.TextBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents TextBoxTxSweepCalDacStep As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TextBoxTxSweepCalDacStop As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxSetTxFrameMatrixMCS As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxSetTxFrameMatrixActiveSlot As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxSetTxFrameMatrixPowerLevel As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents TextBoxSetTxFrameMatrixSlot As System.Windows.Forms.TextBox
    Public WithEvents ButtonSetTxFrameMatrix As System.Windows.Forms.Button
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRXGainRangeCalNumBursttoAvg As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents TextBoxRXGainRangeCalRangeBitmask As System.Windows.Forms.TextBox
    Public WithEvents ButtonRXGainRangeCal As System.Windows.Forms.Button
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents RichTextBoxRXGainRangeCal As System.Windows.Forms.RichTextBox
    Public WithEvents RadioButtonRXGainRangeCalToggleRxOff As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRXGainRangeCalToggleRxOn As System.Windows.Forms.RadioButton
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents TrackBarTRKLo As System.Windows.Forms.TrackBar
#End Region
    Public FilePath As String
    Public TrackBarChange As Boolean
End Class
