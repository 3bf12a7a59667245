Option Explicit On

Imports System.Reflection.FieldInfo
Imports System.Environment

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are WithEvents fields, so any handler declared with a Handles clause on one of them
    ''' follows the field. Assigning a new control moves those handlers to it and detaches the old
    ''' one. Setting a field to Nothing silently stops its events.
    ''' </summary>
    Public WithEvents Label3GSMKeypad As System.Windows.Forms.Label
    ''' <summary>
    ''' No control is created in these declarations, so each field stays Nothing until some other
    ''' code assigns one.
    ''' </summary>
    Public WithEvents Button3GSMActivate As System.Windows.Forms.Button
    Public WithEvents ButtonBrowser As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite its prefix, this field is typed as a GroupBox, not a form, so only a GroupBox or a
    ''' subclass of it can be assigned to it.
    ''' </summary>
    Public WithEvents frmFlip As System.Windows.Forms.GroupBox
    Public WithEvents Button3GSMNavUp As System.Windows.Forms.Button
    ''' <summary>
    ''' The two group boxes split the keys into a 3GSM set and an AllOthers set; which buttons sit
    ''' in which box is decided by each control's Parent, not by the order of these declarations.
    ''' </summary>
    Public WithEvents GroupBoxKeysAllOthers As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxKeys3GSM As System.Windows.Forms.GroupBox
    Public WithEvents Button3GSMKeyCode As System.Windows.Forms.Button
    Public WithEvents Button3GSMCamera As System.Windows.Forms.Button
    Public WithEvents Button3GSMCarrier As System.Windows.Forms.Button
    Public WithEvents Button3GSMNavRight As System.Windows.Forms.Button
    Public WithEvents Button3GSMNavDown As System.Windows.Forms.Button
    Public WithEvents Button3GSMClear As System.Windows.Forms.Button
    Public WithEvents Button3GSMNavCenter As System.Windows.Forms.Button
    Public WithEvents Button3GSMPound As System.Windows.Forms.Button
    ''' <summary>
    ''' The digit keys Button3GSM0 through Button3GSM9 are separate fields, not an array, so code
    ''' that works on the whole digit set must name each of the ten.
    ''' </summary>
    Public WithEvents Button3GSM0 As System.Windows.Forms.Button
    Public WithEvents Button3GSMStar As System.Windows.Forms.Button
    Public WithEvents Button3GSM9 As System.Windows.Forms.Button
    Public WithEvents Button3GSM8 As System.Windows.Forms.Button
    Public WithEvents Button3GSM7 As System.Windows.Forms.Button
    Public WithEvents Button3GSM6 As System.Windows.Forms.Button
    Public WithEvents Button3GSM5 As System.Windows.Forms.Button
    Public WithEvents Button3GSM4 As System.Windows.Forms.Button
    Public WithEvents Button3GSM3 As System.Windows.Forms.Button
    Public WithEvents Button3GSM2 As System.Windows.Forms.Button
    Public WithEvents Button3GSM1 As System.Windows.Forms.Button
    ''' <summary>
    ''' These fields are Public, so any code holding a reference to the form can read or replace any
    ''' of these controls directly.
    ''' </summary>
    Public WithEvents Button3GSMPTT As System.Windows.Forms.Button
    Public WithEvents Button3GSMSideDown As System.Windows.Forms.Button
    Public WithEvents Button3GSMSideUp As System.Windows.Forms.Button
    Public WithEvents Button3GSMNavLeft As System.Windows.Forms.Button
    Public WithEvents Button3GSMVAVR As System.Windows.Forms.Button
    Public WithEvents Button3GSMRight As System.Windows.Forms.Button
    Public WithEvents Button3GSMLeft As System.Windows.Forms.Button
    Public WithEvents Button3GSMEnd As System.Windows.Forms.Button
    Public WithEvents Button3GSMSend As System.Windows.Forms.Button
    Public WithEvents Label3GSMMisc As System.Windows.Forms.Label
    Public WithEvents Button3GSMSideSelect As System.Windows.Forms.Button
    Public WithEvents Button3GSMMenu As System.Windows.Forms.Button
    Public WithEvents Button3GSMMessaging As System.Windows.Forms.Button
    Public WithEvents Button3GSMOK As System.Windows.Forms.Button
    Public WithEvents Button3GSMCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' The KEYTEST and KEYS radio buttons are separate sets. Any exclusive choice between them
    ''' depends on which container each button is placed in, not on these declarations.
    ''' </summary>
    Public WithEvents RadioButtonKEYTESTAllOthers As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The KEYTEST set has three options (AllOthers, 3G, 3GSM), while the KEYS set declared below
    ''' has two (AllOthers, 3G).
    ''' </summary>
    Public WithEvents RadioButtonKEYTEST3G As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonKEYTEST3GSM As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonKEYSAllOthers As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonKEYS3G As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Declaration order has no effect on layout or tab order; those come from each control's
    ''' Location and TabIndex.
    ''' </summary>
    Public WithEvents Button3GSMHome As System.Windows.Forms.Button
    Public WithEvents Button3GSMHangup As System.Windows.Forms.Button
    ''' <summary>
    ''' ButtonDiagMode and ButtonBrowser carry no 3GSM prefix, unlike the keypad buttons around
    ''' them.
    ''' </summary>
    Public WithEvents ButtonDiagMode As System.Windows.Forms.Button
    ''' <summary>
    ''' The three jog rocker buttons are separate from the NavUp, NavDown and NavCenter buttons, and
    ''' each raises its own events.
    ''' </summary>
    Public WithEvents Button3GSMJogRockerDown As System.Windows.Forms.Button
    Public WithEvents Button3GSMJogRockerCenter As System.Windows.Forms.Button
    Public WithEvents Button3GSMJogRockerUp As System.Windows.Forms.Button
End Class
