' Designer half of a partial form: the constructor builds the controls through
' InitializeComponent, Dispose frees their container, and the fields hold a raw-command group (AT
' or test command choice, execute button, output box) and an FMTX group (channel, frequency, mute,
' unmute, mono).
Option Strict Off
Option Explicit On

Partial Public Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run here, since every control field stays Nothing until it does.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are freed only on an explicit Dispose, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed in both cases.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other part of this class bind to these controls.
    ''' </summary>
    Public WithEvents frmRawTestCommand As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonATCommand As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTestCommand As System.Windows.Forms.RadioButton
    Public WithEvents cmdExecuteRawCommand As System.Windows.Forms.Button
    Public WithEvents txtRawOut As System.Windows.Forms.TextBox
    Public WithEvents LblRawInput As System.Windows.Forms.Label
    Public WithEvents frmFMTX As System.Windows.Forms.GroupBox
    Public WithEvents cmdFMTXChannel As System.Windows.Forms.Button
    Friend WithEvents lblFMTXFreq As System.Windows.Forms.Label
    Friend WithEvents txtFMTXFreq As System.Windows.Forms.TextBox
    Public WithEvents cmdFMTXMute As System.Windows.Forms.Button
    Public WithEvents cmdFMTXUnmute As System.Windows.Forms.Button
    Public WithEvents cmdFMTXMono As System.Windows.Forms.Button


    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Public TrackBarChange As Boolean
#End Region

End Class
