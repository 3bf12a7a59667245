' Declares the public Windows Forms controls for a diagnostics form: group boxes with matching
' buttons, a pair of poll on/off buttons and a polling label. Every field is WithEvents, so any
' method of the class can bind to a control's events through a Handles clause. Assigning a new
' control to a field moves those bindings onto it.
Imports System.windows.forms
Imports System.io
Imports Microsoft.VisualBasic

Partial Public Class FormCDMA1X_Diag4
    Inherits System.Windows.Forms.Form

#Region " All MLC Diagnostic Monitor Modes (MLC Dyanamic Params, "
    ''' <summary>
    ''' Each field stays Nothing until a control is assigned, and Handles bindings fire only after
    ''' that.
    ''' </summary>
    Public WithEvents GroupBoxMLC_Dynamic_Params As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMLC_Dynamic_Params As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_MLC_PLP As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxGet_MLC_Info As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_MLC_Info As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_Active_MLC_List As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_Active_MLC_List As System.Windows.Forms.Button

    Public WithEvents GroupBoxGet_FLO_PLP_DYN_Params As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_FLO_PLP_DYN_Params As System.Windows.Forms.Button

#End Region
#Region " Polls If (ButtonPolledBuffer.BackColor.Coloe = White)."
    ''' <summary>
    ''' On and Off are separate buttons, so each can carry its own Click handler.
    ''' </summary>
    Public WithEvents ButtonPollGetMLCPLPOn As System.Windows.Forms.Button
    Public WithEvents ButtonPollGetMLCPLPOff As System.Windows.Forms.Button
    Public WithEvents LabelGetMLCPLPPolling As System.Windows.Forms.Label
#End Region ' Polls If (ButtonPolledBuffer.BackColor.Coloe = White).
#Region " OIS mobile monitor mode and Idle Mode SARA diagnostics. "
    ''' <summary>
    ''' Being Public, these fields can be read or replaced from outside the form, and replacing one
    ''' rebinds its handlers to the new control.
    ''' </summary>
    Public WithEvents GroupBoxFTAP_PLP_Data As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTAP_PLP_Data As System.Windows.Forms.Button
    Public WithEvents GroupBoxFTAP_OIS_Reception_Mode As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTAP_OIS_Reception_Mode As System.Windows.Forms.Button
    Public WithEvents GroupBoxFTAP_WICLIC_Reception_Mode As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFTAP_WICLIC_Reception_Mode As System.Windows.Forms.Button
    Public WithEvents GroupBoxReset_OIS_PLPs_Stats As System.Windows.Forms.GroupBox
    Public WithEvents ButtonReset_OIS_PLPs_Stats As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_OIS_PLPs_Stats As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_OIS_PLPs_Stats As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_FLO_Substate As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_FLO_Substate As System.Windows.Forms.Button

#End Region


End Class
