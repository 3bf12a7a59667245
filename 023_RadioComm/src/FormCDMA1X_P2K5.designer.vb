Partial Public Class FormCDMA1X_P2K5
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents frmEGPM As System.Windows.Forms.GroupBox
    Public WithEvents cmdEGPMDisable As System.Windows.Forms.Button
    Public WithEvents cmdEGPMEnable As System.Windows.Forms.Button
    Public WithEvents LblEGPMStatus As System.Windows.Forms.Label
    Public WithEvents frmTouchScreen As System.Windows.Forms.GroupBox
    Public WithEvents cmdTouchScreenPosition As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenSetPosition As System.Windows.Forms.Button
    Public WithEvents txtPollTime As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPollOff As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenPollOn As System.Windows.Forms.Button
    Public WithEvents txtTouchScreenPositionY As System.Windows.Forms.TextBox
    Public WithEvents optTouchScreenPositionPixel As System.Windows.Forms.RadioButton
    Public WithEvents optTouchScreenPositionRaw As System.Windows.Forms.RadioButton
    Public WithEvents txtTouchScreenPositionX As System.Windows.Forms.TextBox
    Public WithEvents txtTouchScreenPressure As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPressure As System.Windows.Forms.Button
    Public WithEvents lblPollTime As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionY As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionX As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonOPRTMode As System.Windows.Forms.Button
    Friend WithEvents ComboBoxOPRTModeMode As System.Windows.Forms.ComboBox
    Public WithEvents frmSBSDY_UIM_LCK As System.Windows.Forms.GroupBox
    Public WithEvents txtSBSDYStatus As System.Windows.Forms.TextBox
    Public WithEvents cmdSBSDY_UIM_LCK As System.Windows.Forms.Button
    Public WithEvents ComboSBSDY_UIM_LCK As System.Windows.Forms.ComboBox
    Public WithEvents txtSBSDYData As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblSBSDY_LCK As System.Windows.Forms.Label
    Public WithEvents GroupBoxAUD_PLAY_MEDIA_FILE As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAUD_PLAY_MEDIA_FILEDisable As System.Windows.Forms.Button
    Public WithEvents ButtonAUD_PLAY_MEDIA_FILEEnable As System.Windows.Forms.Button
    Public WithEvents TextBoxAUD_PLAY_MEDIA_FILE As System.Windows.Forms.TextBox
    Public WithEvents LabelAUD_PLAY_MEDIA_FILE As System.Windows.Forms.Label
    Public WithEvents frmAud_SAMP As System.Windows.Forms.GroupBox
    Public WithEvents txtAUD_SAMP As System.Windows.Forms.TextBox
    Public WithEvents txtAUD_SAMPSamples As System.Windows.Forms.TextBox
    Public WithEvents cmdAUD_SAMP As System.Windows.Forms.Button
    Public WithEvents frmAUD_SAMPRate As System.Windows.Forms.GroupBox
    Public WithEvents optAUD_SAMPRate16 As System.Windows.Forms.RadioButton
    Public WithEvents optAUD_SAMPRate8 As System.Windows.Forms.RadioButton
    Public WithEvents lblAUD_SAMPData As System.Windows.Forms.Label
    Public WithEvents lblAUD_SAMPSamples As System.Windows.Forms.Label
    Public WithEvents TextBoxAUDSAMPSampleTime As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonBiometricsSwipeTest As System.Windows.Forms.Button
    Public WithEvents ButtonBiometricsSelfTest As System.Windows.Forms.Button
    Public WithEvents TextBoxBiometricsSwipeTest As System.Windows.Forms.TextBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Button1ButtonFuelGaugeCapacity As System.Windows.Forms.Button
    Public WithEvents TextBoxFuelGauge As System.Windows.Forms.TextBox
    Public WithEvents Button1ButtonFuelGaugeVoltage As System.Windows.Forms.Button
    Public WithEvents ButtonFuelGaugeCurrent As System.Windows.Forms.Button
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxTV_OUTOption As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTV_OUTAction As System.Windows.Forms.ComboBox
    Public WithEvents ButtonTV_OUT As System.Windows.Forms.Button
    Public WithEvents GroupBoxAP_BP_SW As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAP_BP_SW_AP As System.Windows.Forms.Button
End Class
