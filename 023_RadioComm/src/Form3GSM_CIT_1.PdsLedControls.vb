' Declares, as one part of a partial form class, five public WinForms controls whose events can be
' handled elsewhere in the class.
Option Strict Off
Option Explicit On

#Region " Imports "

Imports RadioComm.Globals.Error_Rsvr
Imports RadioComm.Globals
Imports RadioComm.RadioData
Imports System.Drawing.Color

#End Region

Partial Friend Class Form3GSM_CIT_1
Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because each field is WithEvents, assigning a new control to it moves any Handles-bound
    ''' handlers onto that new instance.
    ''' </summary>
    Public WithEvents cmdPDSVersion As System.Windows.Forms.Button
    Public WithEvents txtPDSVersion As System.Windows.Forms.TextBox
    Public WithEvents CheckBoxLEDSPrivacyLED As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSSOL As System.Windows.Forms.CheckBox
    Public WithEvents ButtonDisplayImage As System.Windows.Forms.Button
End Class
