' Declares the form's touch-screen firmware buttons, the DMB frequency, mode and
' receive-measurement controls, and the raw command controls, all as WithEvents fields of this
' partial form class.
Option Strict Off
Option Explicit On

#Region "Imports"
Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class FormCommon_P2K_6
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets Handles clauses in the partial class bind to these controls' events, and
    ''' assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Public WithEvents ButtonTOUCH_SCREENQueryFirmware As System.Windows.Forms.Button
    Public WithEvents ButtonTOUCH_SCREENFileFirmware As System.Windows.Forms.Button
    Public WithEvents ButtonTOUCH_SCREENDefaultFirmware As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDMBSetFreq As System.Windows.Forms.Button
    Public WithEvents TextBoxDMBFrequency As System.Windows.Forms.TextBox
    Public WithEvents ButtonDMBDisable As System.Windows.Forms.Button
    Public WithEvents ButtonDMBEnableCMMB As System.Windows.Forms.Button
    Public WithEvents ButtonDMBEnableTDMB As System.Windows.Forms.Button
    Public WithEvents ButtonDMBMeasureRx As System.Windows.Forms.Button
    Public WithEvents TextBoxDMBMeasureRx As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Despite its prefix, this field is a GroupBox.
    ''' </summary>
    Public WithEvents frmRawTestCommand As System.Windows.Forms.GroupBox
    Public WithEvents chkRawPortPolling As System.Windows.Forms.CheckBox
    Public WithEvents txtRawOut As System.Windows.Forms.TextBox
    Public WithEvents cmdExecuteRawCommand As System.Windows.Forms.Button
    Public WithEvents LblRawInput As System.Windows.Forms.Label


End Class
