' Declares the controls of a Windows Forms window as fields of a partial class that inherits Form,
' holding no other state and defining no methods. Every field is declared WithEvents, so whenever
' a control object is assigned to one, Visual Basic detaches any Handles-bound event handlers from
' the previous object and attaches them to the new one. Each field is Nothing until something
' assigns it, so touching a control before that assignment throws a NullReferenceException. Option
' Strict Off lets this class use implicit narrowing conversions and late binding, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_FTM4
    Inherits System.Windows.Forms.Form
#Region "FORM OBJECTS"
    ''' <summary>
    ''' The fields in this region are Friend, so only code in the same assembly can reach them,
    ''' whereas the fields after the region are Public and reachable from any assembly that
    ''' references this one.
    ''' </summary>
    Friend WithEvents UpDownAudLvl As System.Windows.Forms.NumericUpDown
	Friend WithEvents grpAUD_EMU As System.Windows.Forms.GroupBox
	Friend WithEvents cmdAUD_EMU As System.Windows.Forms.Button
	''' <summary>
	''' Unlike its neighbours, this type name is unqualified, so it compiles only if an imported
	''' namespace supplies a type named Label.
	''' </summary>
	Friend WithEvents lblAudioMute As Label
	Friend WithEvents GroupBoxFTM_EMU As System.Windows.Forms.GroupBox
	Friend WithEvents FTM_EMU As System.Windows.Forms.Button
	Friend WithEvents TextBoxFTM_EMUResponse As System.Windows.Forms.TextBox
	Friend WithEvents LabelFTM_EMUResponse As System.Windows.Forms.Label
	Friend WithEvents GroupBoxFTMBerBugInit As System.Windows.Forms.GroupBox
	Friend WithEvents ButtonFTMBerBugInit As System.Windows.Forms.Button
	Friend WithEvents GroupBoxFTMBerBugClose As System.Windows.Forms.GroupBox
	Friend WithEvents ButtonFTMBerBugClose As System.Windows.Forms.Button
	Friend WithEvents GroupBoxFTMMuxSwitch As System.Windows.Forms.GroupBox
	Friend WithEvents ButtonFTMMuxSwitch As System.Windows.Forms.Button
	Friend WithEvents GroupBoxFTMBerBugSend As System.Windows.Forms.GroupBox
	Friend WithEvents ButtonFTMBerBugSend As System.Windows.Forms.Button
	Friend WithEvents TextBoxFTMBerBugSend As System.Windows.Forms.TextBox
	Friend WithEvents LabelFTMBerBugData As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Any caller may read or replace a Public WithEvents field; replacing one rebinds
    ''' Handles-bound handlers to the new control but does not add that control to the form's
    ''' Controls collection.
    ''' </summary>
    Public WithEvents txtTxDTMFLevel As System.Windows.Forms.TextBox
    Public WithEvents lblTxDTMFLevel As System.Windows.Forms.Label
    Public WithEvents frmTxMute As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxUnmute As System.Windows.Forms.Button
    Public WithEvents cmdTxMute As System.Windows.Forms.Button
    Public WithEvents frmRxMute As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxUnmute As System.Windows.Forms.Button
    Public WithEvents cmdRxMute As System.Windows.Forms.Button
    Public WithEvents frmAudioPath As System.Windows.Forms.GroupBox
    Public WithEvents frmCompander As System.Windows.Forms.GroupBox
    Public WithEvents cmdCompanderOff As System.Windows.Forms.Button
    Public WithEvents cmdCompanderOn As System.Windows.Forms.Button
    Public WithEvents frmTEST_FREQ_SENSE_GAIN As System.Windows.Forms.GroupBox
    Public WithEvents txtFreqSenseGain As System.Windows.Forms.TextBox
    Public WithEvents cmdFreqSenseGain As System.Windows.Forms.Button
    Public WithEvents frmTxST As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxSTOFF As System.Windows.Forms.Button
    Public WithEvents cmdTxSTON As System.Windows.Forms.Button
    Public WithEvents cmdAudioPathExecute As System.Windows.Forms.Button
    Public WithEvents ComboAudioPath As System.Windows.Forms.ComboBox
    Public WithEvents frmAudioMute As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each check box is its own field, so its events and Checked state are independent of the
    ''' other three.
    ''' </summary>
    Public WithEvents chkAudioMuteTx As System.Windows.Forms.CheckBox
    Public WithEvents chkAudioMuteRx As System.Windows.Forms.CheckBox
    Public WithEvents chkAudioMuteHeadsetRight As System.Windows.Forms.CheckBox
    Public WithEvents chkAudioMuteHeadsetLeft As System.Windows.Forms.CheckBox
    Public WithEvents frmAudioLevel As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetAudLvl As System.Windows.Forms.Button
    Public WithEvents cmdSetAudLvl As System.Windows.Forms.Button
    Public WithEvents frmAudLpbk As System.Windows.Forms.GroupBox
    Public WithEvents cmdAudioLoopbackDisable As System.Windows.Forms.Button
    Public WithEvents cmdAudioLoopbackEnable As System.Windows.Forms.Button
    Public WithEvents GroupBoxBPTonePlay As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxBPTonePlay As System.Windows.Forms.ComboBox
    Public WithEvents ButtonBPTonePlay As System.Windows.Forms.Button
    Public WithEvents ButtonBPToneStop As System.Windows.Forms.Button
    Public WithEvents GroupBoxBPAudLpbk As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxBPAudLpbk As System.Windows.Forms.ComboBox
    Public WithEvents ButtonBPAudLpbk As System.Windows.Forms.Button
    ''' <summary>
    ''' Both action boxes use the short name ComboBox, so they likewise depend on an imported
    ''' namespace supplying that type.
    ''' </summary>
    Public WithEvents ComboBoxFTM_EMUAction1 As ComboBox
    Public WithEvents ComboBoxFTM_EMUAction2 As ComboBox
    Public WithEvents ButtonAPToneGeneratorStop As System.Windows.Forms.Button
    Public WithEvents ButtonAPToneGeneratorStart As System.Windows.Forms.Button
End Class
