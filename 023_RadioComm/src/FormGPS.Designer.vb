Partial Class FormGPS
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub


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
    Friend WithEvents comboGPSAssistData As System.Windows.Forms.ComboBox
    Friend WithEvents optGeolocation3GPP As System.Windows.Forms.RadioButton
    Friend WithEvents optGeolocationM As System.Windows.Forms.RadioButton
    Friend WithEvents frmGAMGPSAssistData As System.Windows.Forms.GroupBox
    Friend WithEvents txtCNO As System.Windows.Forms.TextBox
    Friend WithEvents frmGAMTCXO As System.Windows.Forms.GroupBox
    Friend WithEvents chkNormalPriority As System.Windows.Forms.RadioButton
    Friend WithEvents chkEmergencyPriority As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents frmGPS As System.Windows.Forms.GroupBox
    Public WithEvents frmGPSLoggingMode As System.Windows.Forms.GroupBox
    Friend WithEvents comboMeasurementInterval As System.Windows.Forms.ComboBox
    Friend WithEvents comboChangeThreshold As System.Windows.Forms.ComboBox
    Friend WithEvents chkMotionProtection As System.Windows.Forms.RadioButton
    Public WithEvents cmdGPSLoggingModeMMC As System.Windows.Forms.Button
    Friend WithEvents chkPeriodic As System.Windows.Forms.RadioButton
    Friend WithEvents frmGAMStartGeolocation As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPSLoggingModeSEEM As System.Windows.Forms.Button
    Public WithEvents txtGPSLoggingModeUpdateRate As System.Windows.Forms.TextBox
    Friend WithEvents frmGAMGPSReset As System.Windows.Forms.GroupBox
    Public WithEvents txtGPSLoggingModeNumberUpdates As System.Windows.Forms.TextBox
    Public WithEvents lblGPSLoggingModeUpdateRate As System.Windows.Forms.Label
    Public WithEvents lblGPSLoggingModeNumberUpdates As System.Windows.Forms.Label
    Public WithEvents frmGPSPowerControl As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPSBatteryPowerControl As System.Windows.Forms.Button
    Public WithEvents cmdGPSExternalPowerControl As System.Windows.Forms.Button
    Public WithEvents cmdGPSNormalPowerControl As System.Windows.Forms.Button
    Public WithEvents frmGPSTestMode As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPSTestModeExit As System.Windows.Forms.Button
#End Region
End Class
