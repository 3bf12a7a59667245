' Holds the designer-side part of a Windows form, whose constructor builds the controls and whose
' Dispose releases their container, and declares the command buttons, audio-level spinner and
' shift-pattern group box as event-capable fields.
Imports System.Math
Imports System.ComponentModel

Partial Class Form3G_4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, since these control fields stay Nothing until it assigns
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Owned components are released only on an explicit Dispose, not during finalization.
        If Disposing Then
            ' The container is Nothing when no non-visual components were created.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in every case.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Public WithEvents cmdAlertDisable As System.Windows.Forms.Button
    Public WithEvents cmdAlertEnable As System.Windows.Forms.Button
    Public WithEvents cmdPWROFF As System.Windows.Forms.Button
    Public WithEvents cmdPing As System.Windows.Forms.Button
    Public WithEvents cmdAutoCycleEnable As System.Windows.Forms.Button
    Friend WithEvents UpDownAudLvl As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBoxShiftPattern As System.Windows.Forms.GroupBox

End Class
